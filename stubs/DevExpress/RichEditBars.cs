// Stand-in for the DevExpress rich-edit bar and ribbon items and their controller (see README.md): each item runs its command on the bound RichEditControl.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraBars;
using DevExpress.XtraBars.Ribbon;
using DevExpress.XtraRichEdit.Commands;

namespace DevExpress.XtraRichEdit.Commands {
    /// <summary>The commands of the rich-edit items; an item's command is its class name less "Item".</summary>
    public enum RichEditCommandId {
        None, AddParagraphsToTableOfContent, AddSpacingAfterParagraph, AddSpacingBeforeParagraph, ChangeFloatingObjectAlignment,
        ChangeFloatingObjectFillColor, ChangeFloatingObjectOutlineColor, ChangeFloatingObjectOutlineWeight,
        ChangeFloatingObjectTextWrapType, ChangeFontBackColor, ChangeFontColor, ChangeFontName, ChangeFontSize,
        ChangeParagraphBackColor, ChangeParagraphLineSpacing, ChangeRangeEditingPermissions, ChangeSectionColumns,
        ChangeSectionLineNumbering, ChangeSectionPageMargins, ChangeSectionPageOrientation, ChangeSectionPaperKind, ChangeStyle,
        ChangeTableBorderColor, ChangeTableBorderLineStyle, ChangeTableBorderLineWeight, ChangeTableBorders,
        ChangeTableCellsShading, ChangeTextCase, CheckSpelling, ClearFormatting, ClosePageHeaderFooter, Copy, Cut, DecreaseIndent,
        DeleteTable, DeleteTableColumns, DeleteTableElements, DeleteTableRows, EditPageFooter, EditPageHeader, FileNew, FileOpen,
        FileSave, FileSaveAs, Find, FloatingObjectBringForward, FloatingObjectBringForwardSub, FloatingObjectBringInFrontOfText,
        FloatingObjectBringToFront, FloatingObjectSendBackward, FloatingObjectSendBackwardSub, FloatingObjectSendBehindText,
        FloatingObjectSendToBack, FontSizeDecrease, FontSizeIncrease, GoToNextHeaderFooter, GoToPageFooter, GoToPageHeader,
        GoToPreviousHeaderFooter, IncreaseIndent, InsertBookmark, InsertBreak, InsertCaptionPlaceholder, InsertColumnBreak,
        InsertEquationsCaption, InsertFiguresCaption, InsertFloatingPicture, InsertHyperlink, InsertMergeField, InsertPageBreak,
        InsertPageCount, InsertPageNumber, InsertPicture, InsertSectionBreakEvenPage, InsertSectionBreakNextPage,
        InsertSectionBreakOddPage, InsertSymbol, InsertTable, InsertTableColumnToLeft, InsertTableColumnToRight,
        InsertTableOfContents, InsertTableOfEquations, InsertTableOfFigures, InsertTableOfFiguresPlaceholder, InsertTableOfTables,
        InsertTableRowAbove, InsertTableRowBelow, InsertTablesCaption, InsertTextBox, MakeTextLowerCase, MakeTextUpperCase,
        MergeTableCells, Paste, PasteSpecial, Print, PrintPreview, ProtectDocument, QuickPrint, Redo, RemoveSpacingAfterParagraph,
        RemoveSpacingBeforeParagraph, Replace, ResetTableCellsAllBorders, SelectTable, SelectTableCell, SelectTableColumn,
        SelectTableElements, SelectTableRow, SetDoubleParagraphSpacing, SetFloatingObjectBehindTextWrapType,
        SetFloatingObjectBottomCenterAlignment, SetFloatingObjectBottomLeftAlignment, SetFloatingObjectBottomRightAlignment,
        SetFloatingObjectInFrontOfTextWrapType, SetFloatingObjectMiddleCenterAlignment, SetFloatingObjectMiddleLeftAlignment,
        SetFloatingObjectMiddleRightAlignment, SetFloatingObjectSquareTextWrapType, SetFloatingObjectThroughTextWrapType,
        SetFloatingObjectTightTextWrapType, SetFloatingObjectTopAndBottomTextWrapType, SetFloatingObjectTopCenterAlignment,
        SetFloatingObjectTopLeftAlignment, SetFloatingObjectTopRightAlignment, SetLandscapePageOrientation,
        SetModerateSectionPageMargins, SetNarrowSectionPageMargins, SetNormalSectionPageMargins, SetParagraphHeadingLevel,
        SetPortraitPageOrientation, SetSectionLineNumberingContinuous, SetSectionLineNumberingNone,
        SetSectionLineNumberingRestartNewPage, SetSectionLineNumberingRestartNewSection, SetSectionOneColumn,
        SetSectionThreeColumns, SetSectionTwoColumns, SetSesquialteralParagraphSpacing, SetSingleParagraphSpacing,
        SetWideSectionPageMargins, ShowAllFieldCodes, ShowAllFieldResults, ShowColumnsSetupForm, ShowDeleteTableCellsForm,
        ShowEditStyleForm, ShowFontForm, ShowInsertTableCellsForm, ShowLineNumberingForm, ShowLineSpacingForm, ShowParagraphForm,
        ShowSplitTableCellsForm, ShowTablePropertiesForm, SplitTable, SwitchToDraftView, SwitchToPrintLayoutView,
        SwitchToSimpleView, ToggleBulletedList, ToggleDifferentFirstPage, ToggleDifferentOddAndEvenPages, ToggleFontBold,
        ToggleFontDoubleStrikeout, ToggleFontDoubleUnderline, ToggleFontItalic, ToggleFontStrikeout, ToggleFontSubscript,
        ToggleFontSuperscript, ToggleFontUnderline, ToggleLinkToPrevious, ToggleMultiLevelList, ToggleNumberingList,
        ToggleParagraphAlignmentCenter, ToggleParagraphAlignmentJustify, ToggleParagraphAlignmentLeft,
        ToggleParagraphAlignmentRight, ToggleParagraphSuppressLineNumbers, ToggleShowHorizontalRuler, ToggleShowTableGridLines,
        ToggleShowVerticalRuler, ToggleShowWhitespace, ToggleTableAutoFit, ToggleTableAutoFitContents, ToggleTableAutoFitWindow,
        ToggleTableCellsAllBorders, ToggleTableCellsBottomBorder, ToggleTableCellsBottomCenterAlignment,
        ToggleTableCellsBottomLeftAlignment, ToggleTableCellsBottomRightAlignment, ToggleTableCellsInsideBorder,
        ToggleTableCellsInsideHorizontalBorder, ToggleTableCellsInsideVerticalBorder, ToggleTableCellsLeftBorder,
        ToggleTableCellsMiddleCenterAlignment, ToggleTableCellsMiddleLeftAlignment, ToggleTableCellsMiddleRightAlignment,
        ToggleTableCellsOutsideBorder, ToggleTableCellsRightBorder, ToggleTableCellsTopBorder, ToggleTableCellsTopCenterAlignment,
        ToggleTableCellsTopLeftAlignment, ToggleTableCellsTopRightAlignment, ToggleTableFixedColumnWidth, ToggleTextCase,
        ToggleViewMergedData, Undo, UnprotectDocument, UpdateTableOfContents, ZoomIn, ZoomOut
    }
}

namespace DevExpress.XtraBars.Commands {
    public partial class CommandBarItemCollection : Collection<BarItem> {
        readonly CommandBarController owner;
        internal CommandBarItemCollection(CommandBarController controller) { owner = controller; }
        protected override void InsertItem(int index, BarItem item) { base.InsertItem(index, item); owner.Bind(item); }
        public void AddRange(BarItem[] items) { foreach (var i in items) Add(i); }
    }
    /// <summary>Keeps bar items and runs their commands when they are clicked.</summary>
    public partial class CommandBarController : Component, ISupportInitialize {
        public CommandBarController() { BarItems = new CommandBarItemCollection(this); }
        public CommandBarController(IContainer container) : this() { container?.Add(this); }
        public CommandBarItemCollection BarItems { get; }
        public virtual void BeginInit() { }
        public virtual void EndInit() { UpdateItems(); }
        internal void Bind(BarItem item) {
            item.ItemClick += (s, e) => Execute(item);
            if (item is BarEditItem edit) edit.EditValueChanged += (s, e) => Execute(item);
        }
        protected virtual void Execute(BarItem item) { }
        protected virtual void UpdateItems() { }
    }
    public partial class ControlCommandBarControllerBase<TControl, TCommandId> : CommandBarController where TControl : class {
        TControl control;
        public ControlCommandBarControllerBase() { }
        public ControlCommandBarControllerBase(IContainer container) : base(container) { }
        public TControl Control { get => control; set { control = value; UpdateItems(); } }
    }
}

namespace DevExpress.XtraRichEdit.UI {
    interface IRichEditCommandItem { RichEditCommandId CommandId { get; } }
    static class RichEditCommandName {
        internal static RichEditCommandId Of(object item) {
            var n = item.GetType().Name;
            n = n.EndsWith("Items") ? n.Substring(0, n.Length - 5) : n.EndsWith("Item") ? n.Substring(0, n.Length - 4) : n;
            return Enum.TryParse(n, out RichEditCommandId id) ? id : RichEditCommandId.None;
        }
        /// <summary>A caption from the command's name: "ToggleFontBold" gives "Font Bold".</summary>
        internal static string CaptionOf(object item) {
            var words = System.Text.RegularExpressions.Regex.Split(Of(item).ToString(), "(?<=[a-z])(?=[A-Z])").ToList();
            if (words.Count > 1 && (words[0] == "Toggle" || words[0] == "Change" || words[0] == "Show" || words[0] == "Set")) words.RemoveAt(0);
            if (words.Count > 1 && words[words.Count - 1] == "Form") words.RemoveAt(words.Count - 1);
            return string.Join(" ", words);
        }
    }
    public partial class RichEditCommandBarButtonItem : BarButtonItem, IRichEditCommandItem {
        public RichEditCommandBarButtonItem() { Caption = RichEditCommandName.CaptionOf(this); }
        public virtual RichEditCommandId CommandId => RichEditCommandName.Of(this); }
    public partial class RichEditCommandBarCheckItem : BarCheckItem, IRichEditCommandItem {
        public RichEditCommandBarCheckItem() { Caption = RichEditCommandName.CaptionOf(this); }
        public virtual RichEditCommandId CommandId => RichEditCommandName.Of(this); }
    public partial class RichEditCommandBarSubItem : BarSubItem, IRichEditCommandItem {
        public RichEditCommandBarSubItem() { Caption = RichEditCommandName.CaptionOf(this); }
        public virtual RichEditCommandId CommandId => RichEditCommandName.Of(this); }
    public partial class RichEditCommandBarEditItem : BarEditItem, IRichEditCommandItem {
        public RichEditCommandBarEditItem() { Caption = RichEditCommandName.CaptionOf(this); }
        public virtual RichEditCommandId CommandId => RichEditCommandName.Of(this); }

    /// <summary>Binds the rich-edit items to a RichEditControl: a click runs the item's command on it; commands a RichTextBox cannot do leave their item disabled.</summary>
    public partial class RichEditBarController : DevExpress.XtraBars.Commands.ControlCommandBarControllerBase<RichEditControl, RichEditCommandId> {
        RichEditControl hooked;
        public RichEditBarController() { }
        public RichEditBarController(IContainer container) : base(container) { }

        protected override void UpdateItems() {
            if (Control == null) return;
            if (hooked != Control) { Control.SelectionChanged += (s, e) => UpdateChecks(); hooked = Control; }
            foreach (var i in BarItems.OfType<IRichEditCommandItem>()) ((BarItem)i).Enabled = i is BarSubItem || Supported(i.CommandId);
            UpdateChecks();
        }

        static bool Supported(RichEditCommandId id) {
            switch (id) {
                case RichEditCommandId.FileNew: case RichEditCommandId.FileOpen: case RichEditCommandId.FileSave: case RichEditCommandId.FileSaveAs:
                case RichEditCommandId.Print: case RichEditCommandId.QuickPrint: case RichEditCommandId.PrintPreview:
                case RichEditCommandId.Undo: case RichEditCommandId.Redo: case RichEditCommandId.Cut: case RichEditCommandId.Copy:
                case RichEditCommandId.Paste: case RichEditCommandId.PasteSpecial:
                case RichEditCommandId.ToggleFontBold: case RichEditCommandId.ToggleFontItalic: case RichEditCommandId.ToggleFontUnderline:
                case RichEditCommandId.ToggleFontDoubleUnderline: case RichEditCommandId.ToggleFontStrikeout: case RichEditCommandId.ToggleFontDoubleStrikeout:
                case RichEditCommandId.ToggleFontSuperscript: case RichEditCommandId.ToggleFontSubscript:
                case RichEditCommandId.FontSizeIncrease: case RichEditCommandId.FontSizeDecrease: case RichEditCommandId.ChangeFontName: case RichEditCommandId.ChangeFontSize:
                case RichEditCommandId.ChangeFontColor: case RichEditCommandId.ChangeFontBackColor: case RichEditCommandId.ShowFontForm: case RichEditCommandId.ClearFormatting:
                case RichEditCommandId.ToggleParagraphAlignmentLeft: case RichEditCommandId.ToggleParagraphAlignmentCenter:
                case RichEditCommandId.ToggleParagraphAlignmentRight: case RichEditCommandId.ToggleParagraphAlignmentJustify:
                case RichEditCommandId.ToggleBulletedList: case RichEditCommandId.IncreaseIndent: case RichEditCommandId.DecreaseIndent:
                case RichEditCommandId.MakeTextUpperCase: case RichEditCommandId.MakeTextLowerCase: case RichEditCommandId.ToggleTextCase:
                case RichEditCommandId.InsertPicture: case RichEditCommandId.InsertFloatingPicture: case RichEditCommandId.InsertPageBreak:
                case RichEditCommandId.Find: case RichEditCommandId.Replace: case RichEditCommandId.ZoomIn: case RichEditCommandId.ZoomOut:
                case RichEditCommandId.SwitchToSimpleView: case RichEditCommandId.SwitchToDraftView: case RichEditCommandId.SwitchToPrintLayoutView:
                    return true;
            }
            return false;
        }

        void UpdateChecks() {
            var c = Control; var f = c.SelectionFont;
            foreach (var item in BarItems.OfType<BarCheckItem>()) {
                var id = ((IRichEditCommandItem)item).CommandId;
                if (id == RichEditCommandId.ToggleFontBold) item.Checked = f != null && f.Bold;
                else if (id == RichEditCommandId.ToggleFontItalic) item.Checked = f != null && f.Italic;
                else if (id == RichEditCommandId.ToggleFontUnderline) item.Checked = f != null && f.Underline;
                else if (id == RichEditCommandId.ToggleFontStrikeout) item.Checked = f != null && f.Strikeout;
                else if (id == RichEditCommandId.ToggleParagraphAlignmentLeft) item.Checked = c.SelectionAlignment == HorizontalAlignment.Left;
                else if (id == RichEditCommandId.ToggleParagraphAlignmentCenter) item.Checked = c.SelectionAlignment == HorizontalAlignment.Center;
                else if (id == RichEditCommandId.ToggleParagraphAlignmentRight) item.Checked = c.SelectionAlignment == HorizontalAlignment.Right;
                else if (id == RichEditCommandId.ToggleBulletedList) item.Checked = c.SelectionBullet;
                else if (id == RichEditCommandId.SwitchToSimpleView) item.Checked = c.ActiveViewType == RichEditViewType.Simple;
                else if (id == RichEditCommandId.SwitchToDraftView) item.Checked = c.ActiveViewType == RichEditViewType.Draft;
                else if (id == RichEditCommandId.SwitchToPrintLayoutView) item.Checked = c.ActiveViewType == RichEditViewType.PrintLayout;
            }
        }

        void Style(FontStyle style) {
            var f = Control.SelectionFont ?? Control.Font;
            Control.SelectionFont = new Font(f, f.Style ^ style);
        }
        void Size(float by) { var f = Control.SelectionFont ?? Control.Font; Control.SelectionFont = new Font(f.FontFamily, Math.Max(1, f.Size + by), f.Style); }

        protected override void Execute(BarItem item) {
            var c = Control;
            if (c == null || !(item is IRichEditCommandItem ci) || !item.Enabled) return;
            var owner = c.FindForm();
            switch (ci.CommandId) {
                case RichEditCommandId.FileNew: c.CreateNewDocument(); break;
                case RichEditCommandId.FileOpen: c.LoadDocument(); break;
                case RichEditCommandId.FileSave: if (c.FileName != null) c.SaveDocument(); else c.SaveDocumentAs(); break;
                case RichEditCommandId.FileSaveAs: c.SaveDocumentAs(); break;
                case RichEditCommandId.Print: c.ShowPrintDialog(); break;
                case RichEditCommandId.QuickPrint: c.Print(); break;
                case RichEditCommandId.PrintPreview: c.ShowPrintPreview(); break;
                case RichEditCommandId.Undo: c.Undo(); break;
                case RichEditCommandId.Redo: c.Redo(); break;
                case RichEditCommandId.Cut: c.Cut(); break;
                case RichEditCommandId.Copy: c.Copy(); break;
                case RichEditCommandId.Paste: case RichEditCommandId.PasteSpecial: c.Paste(); break;
                case RichEditCommandId.ToggleFontBold: Style(FontStyle.Bold); break;
                case RichEditCommandId.ToggleFontItalic: Style(FontStyle.Italic); break;
                case RichEditCommandId.ToggleFontUnderline: case RichEditCommandId.ToggleFontDoubleUnderline: Style(FontStyle.Underline); break;
                case RichEditCommandId.ToggleFontStrikeout: case RichEditCommandId.ToggleFontDoubleStrikeout: Style(FontStyle.Strikeout); break;
                case RichEditCommandId.ToggleFontSuperscript: c.SelectionCharOffset = c.SelectionCharOffset > 0 ? 0 : 4; break;
                case RichEditCommandId.ToggleFontSubscript: c.SelectionCharOffset = c.SelectionCharOffset < 0 ? 0 : -4; break;
                case RichEditCommandId.FontSizeIncrease: Size(1); break;
                case RichEditCommandId.FontSizeDecrease: Size(-1); break;
                case RichEditCommandId.ChangeFontName: {
                    var f = c.SelectionFont ?? c.Font; var name = Convert.ToString(((BarEditItem)item).EditValue);
                    if (name != "") c.SelectionFont = new Font(name, f.Size, f.Style); break;
                }
                case RichEditCommandId.ChangeFontSize: {
                    var f = c.SelectionFont ?? c.Font;
                    if (float.TryParse(Convert.ToString(((BarEditItem)item).EditValue), out var size) && size > 0) c.SelectionFont = new Font(f.FontFamily, size, f.Style); break;
                }
                case RichEditCommandId.ChangeFontColor: using (var d = new ColorDialog { Color = c.SelectionColor }) if (d.ShowDialog(owner) == DialogResult.OK) c.SelectionColor = d.Color; break;
                case RichEditCommandId.ChangeFontBackColor: using (var d = new ColorDialog { Color = c.SelectionBackColor }) if (d.ShowDialog(owner) == DialogResult.OK) c.SelectionBackColor = d.Color; break;
                case RichEditCommandId.ShowFontForm: using (var d = new FontDialog { Font = c.SelectionFont ?? c.Font, ShowColor = true, Color = c.SelectionColor }) if (d.ShowDialog(owner) == DialogResult.OK) { c.SelectionFont = d.Font; c.SelectionColor = d.Color; } break;
                case RichEditCommandId.ClearFormatting: c.SelectionFont = c.Font; c.SelectionColor = c.ForeColor; c.SelectionCharOffset = 0; break;
                case RichEditCommandId.ToggleParagraphAlignmentLeft: case RichEditCommandId.ToggleParagraphAlignmentJustify: c.SelectionAlignment = HorizontalAlignment.Left; break;
                case RichEditCommandId.ToggleParagraphAlignmentCenter: c.SelectionAlignment = HorizontalAlignment.Center; break;
                case RichEditCommandId.ToggleParagraphAlignmentRight: c.SelectionAlignment = HorizontalAlignment.Right; break;
                case RichEditCommandId.ToggleBulletedList: c.SelectionBullet = !c.SelectionBullet; break;
                case RichEditCommandId.IncreaseIndent: c.SelectionIndent += 30; break;
                case RichEditCommandId.DecreaseIndent: c.SelectionIndent = Math.Max(0, c.SelectionIndent - 30); break;
                case RichEditCommandId.MakeTextUpperCase: c.SelectedText = c.SelectedText.ToUpper(); break;
                case RichEditCommandId.MakeTextLowerCase: c.SelectedText = c.SelectedText.ToLower(); break;
                case RichEditCommandId.ToggleTextCase: c.SelectedText = new string(c.SelectedText.Select(ch => char.IsUpper(ch) ? char.ToLower(ch) : char.ToUpper(ch)).ToArray()); break;
                case RichEditCommandId.InsertPicture: case RichEditCommandId.InsertFloatingPicture:
                    using (var d = new OpenFileDialog { Filter = "Images|*.png;*.jpg;*.jpeg;*.bmp;*.gif|All Files (*.*)|*.*" })
                        if (d.ShowDialog(owner) == DialogResult.OK) using (var img = Image.FromFile(d.FileName)) c.Document.Images.Insert(c.Document.CaretPosition, img);
                    break;
                case RichEditCommandId.InsertPageBreak: c.SelectedRtf = "{\\rtf1\\ansi \\page\\par}"; break;
                case RichEditCommandId.Find: {
                    var what = Microsoft.VisualBasic.Interaction.InputBox("Find what:", "Find");
                    if (what != "") { int at = c.Find(what, Math.Min(c.TextLength, c.SelectionStart + c.SelectionLength), RichTextBoxFinds.None); if (at < 0) at = c.Find(what, 0, RichTextBoxFinds.None); if (at < 0) MessageBox.Show(owner, "The search item was not found."); }
                    break;
                }
                case RichEditCommandId.Replace: {
                    var what = Microsoft.VisualBasic.Interaction.InputBox("Find what:", "Replace");
                    if (what == "") break;
                    var with = Microsoft.VisualBasic.Interaction.InputBox("Replace with:", "Replace");
                    MessageBox.Show(owner, c.Document.ReplaceAll(what, with, API.Native.SearchOptions.None) + " replacement(s) made.");
                    break;
                }
                case RichEditCommandId.ZoomIn: c.ZoomFactor = Math.Min(64f, c.ZoomFactor * 1.1f); break;
                case RichEditCommandId.ZoomOut: c.ZoomFactor = Math.Max(0.1f, c.ZoomFactor / 1.1f); break;
                case RichEditCommandId.SwitchToSimpleView: c.ActiveViewType = RichEditViewType.Simple; break;
                case RichEditCommandId.SwitchToDraftView: c.ActiveViewType = RichEditViewType.Draft; break;
                case RichEditCommandId.SwitchToPrintLayoutView: c.ActiveViewType = RichEditViewType.PrintLayout; break;
            }
            UpdateChecks();
        }
    }

    public partial class SetParagraphHeadingLevelItem { public int OutlineLevel { get; set; } }
    public partial class AddParagraphsToTableOfContentItem : RichEditCommandBarSubItem { }
    public partial class AddSpacingAfterParagraphItem : RichEditCommandBarButtonItem { }
    public partial class AddSpacingBeforeParagraphItem : RichEditCommandBarButtonItem { }
    public partial class ChangeFloatingObjectAlignmentItem : RichEditCommandBarSubItem { }
    public partial class ChangeFloatingObjectFillColorItem : RichEditCommandBarButtonItem { }
    public partial class ChangeFloatingObjectOutlineColorItem : RichEditCommandBarButtonItem { }
    public partial class ChangeFloatingObjectOutlineWeightItem : RichEditCommandBarEditItem { }
    public partial class ChangeFloatingObjectTextWrapTypeItem : RichEditCommandBarSubItem { }
    public partial class ChangeFontBackColorItem : RichEditCommandBarButtonItem { }
    public partial class ChangeFontColorItem : RichEditCommandBarButtonItem { }
    public partial class ChangeFontNameItem : RichEditCommandBarEditItem { }
    public partial class ChangeFontSizeItem : RichEditCommandBarEditItem { }
    public partial class ChangeParagraphBackColorItem : RichEditCommandBarButtonItem { }
    public partial class ChangeParagraphLineSpacingItem : RichEditCommandBarSubItem { }
    public partial class ChangeRangeEditingPermissionsItem : RichEditCommandBarButtonItem { }
    public partial class ChangeSectionColumnsItem : RichEditCommandBarSubItem { }
    public partial class ChangeSectionLineNumberingItem : RichEditCommandBarSubItem { }
    public partial class ChangeSectionPageMarginsItem : RichEditCommandBarSubItem { }
    public partial class ChangeSectionPageOrientationItem : RichEditCommandBarSubItem { }
    public partial class ChangeSectionPaperKindItem : RichEditCommandBarSubItem { }
    public partial class ChangeStyleItem : RichEditCommandBarEditItem { }
    public partial class ChangeTableBorderColorItem : RichEditCommandBarButtonItem { }
    public partial class ChangeTableBorderLineStyleItem : RichEditCommandBarEditItem { }
    public partial class ChangeTableBorderLineWeightItem : RichEditCommandBarEditItem { }
    public partial class ChangeTableBordersItem : RichEditCommandBarSubItem { }
    public partial class ChangeTableCellsShadingItem : RichEditCommandBarButtonItem { }
    public partial class ChangeTextCaseItem : RichEditCommandBarSubItem { }
    public partial class CheckSpellingItem : RichEditCommandBarButtonItem { }
    public partial class ClearFormattingItem : RichEditCommandBarButtonItem { }
    public partial class ClosePageHeaderFooterItem : RichEditCommandBarButtonItem { }
    public partial class CopyItem : RichEditCommandBarButtonItem { }
    public partial class CutItem : RichEditCommandBarButtonItem { }
    public partial class DecreaseIndentItem : RichEditCommandBarButtonItem { }
    public partial class DeleteTableColumnsItem : RichEditCommandBarButtonItem { }
    public partial class DeleteTableElementsItem : RichEditCommandBarSubItem { }
    public partial class DeleteTableItem : RichEditCommandBarButtonItem { }
    public partial class DeleteTableRowsItem : RichEditCommandBarButtonItem { }
    public partial class EditPageFooterItem : RichEditCommandBarButtonItem { }
    public partial class EditPageHeaderItem : RichEditCommandBarButtonItem { }
    public partial class FileNewItem : RichEditCommandBarButtonItem { }
    public partial class FileOpenItem : RichEditCommandBarButtonItem { }
    public partial class FileSaveAsItem : RichEditCommandBarButtonItem { }
    public partial class FileSaveItem : RichEditCommandBarButtonItem { }
    public partial class FindItem : RichEditCommandBarButtonItem { }
    public partial class FloatingObjectBringForwardItem : RichEditCommandBarButtonItem { }
    public partial class FloatingObjectBringForwardSubItem : RichEditCommandBarSubItem { }
    public partial class FloatingObjectBringInFrontOfTextItem : RichEditCommandBarButtonItem { }
    public partial class FloatingObjectBringToFrontItem : RichEditCommandBarButtonItem { }
    public partial class FloatingObjectSendBackwardItem : RichEditCommandBarButtonItem { }
    public partial class FloatingObjectSendBackwardSubItem : RichEditCommandBarSubItem { }
    public partial class FloatingObjectSendBehindTextItem : RichEditCommandBarButtonItem { }
    public partial class FloatingObjectSendToBackItem : RichEditCommandBarButtonItem { }
    public partial class FontSizeDecreaseItem : RichEditCommandBarButtonItem { }
    public partial class FontSizeIncreaseItem : RichEditCommandBarButtonItem { }
    public partial class GoToNextHeaderFooterItem : RichEditCommandBarButtonItem { }
    public partial class GoToPageFooterItem : RichEditCommandBarButtonItem { }
    public partial class GoToPageHeaderItem : RichEditCommandBarButtonItem { }
    public partial class GoToPreviousHeaderFooterItem : RichEditCommandBarButtonItem { }
    public partial class IncreaseIndentItem : RichEditCommandBarButtonItem { }
    public partial class InsertBookmarkItem : RichEditCommandBarButtonItem { }
    public partial class InsertBreakItem : RichEditCommandBarSubItem { }
    public partial class InsertCaptionPlaceholderItem : RichEditCommandBarSubItem { }
    public partial class InsertColumnBreakItem : RichEditCommandBarButtonItem { }
    public partial class InsertEquationsCaptionItems : RichEditCommandBarButtonItem { }
    public partial class InsertFiguresCaptionItems : RichEditCommandBarButtonItem { }
    public partial class InsertFloatingPictureItem : RichEditCommandBarButtonItem { }
    public partial class InsertHyperlinkItem : RichEditCommandBarButtonItem { }
    public partial class InsertMergeFieldItem : RichEditCommandBarButtonItem { }
    public partial class InsertPageBreakItem : RichEditCommandBarButtonItem { }
    public partial class InsertPageCountItem : RichEditCommandBarButtonItem { }
    public partial class InsertPageNumberItem : RichEditCommandBarButtonItem { }
    public partial class InsertPictureItem : RichEditCommandBarButtonItem { }
    public partial class InsertSectionBreakEvenPageItem : RichEditCommandBarButtonItem { }
    public partial class InsertSectionBreakNextPageItem : RichEditCommandBarButtonItem { }
    public partial class InsertSectionBreakOddPageItem : RichEditCommandBarButtonItem { }
    public partial class InsertSymbolItem : RichEditCommandBarButtonItem { }
    public partial class InsertTableColumnToLeftItem : RichEditCommandBarButtonItem { }
    public partial class InsertTableColumnToRightItem : RichEditCommandBarButtonItem { }
    public partial class InsertTableItem : RichEditCommandBarButtonItem { }
    public partial class InsertTableOfContentsItem : RichEditCommandBarButtonItem { }
    public partial class InsertTableOfEquationsItems : RichEditCommandBarButtonItem { }
    public partial class InsertTableOfFiguresItems : RichEditCommandBarButtonItem { }
    public partial class InsertTableOfFiguresPlaceholderItem : RichEditCommandBarSubItem { }
    public partial class InsertTableOfTablesItems : RichEditCommandBarButtonItem { }
    public partial class InsertTableRowAboveItem : RichEditCommandBarButtonItem { }
    public partial class InsertTableRowBelowItem : RichEditCommandBarButtonItem { }
    public partial class InsertTablesCaptionItems : RichEditCommandBarButtonItem { }
    public partial class InsertTextBoxItem : RichEditCommandBarButtonItem { }
    public partial class MakeTextLowerCaseItem : RichEditCommandBarButtonItem { }
    public partial class MakeTextUpperCaseItem : RichEditCommandBarButtonItem { }
    public partial class MergeTableCellsItem : RichEditCommandBarButtonItem { }
    public partial class PasteItem : RichEditCommandBarButtonItem { }
    public partial class PasteSpecialItem : RichEditCommandBarButtonItem { }
    public partial class PrintItem : RichEditCommandBarButtonItem { }
    public partial class PrintPreviewItem : RichEditCommandBarButtonItem { }
    public partial class ProtectDocumentItem : RichEditCommandBarButtonItem { }
    public partial class QuickPrintItem : RichEditCommandBarButtonItem { }
    public partial class RedoItem : RichEditCommandBarButtonItem { }
    public partial class RemoveSpacingAfterParagraphItem : RichEditCommandBarButtonItem { }
    public partial class RemoveSpacingBeforeParagraphItem : RichEditCommandBarButtonItem { }
    public partial class ReplaceItem : RichEditCommandBarButtonItem { }
    public partial class ResetTableCellsAllBordersItem : RichEditCommandBarButtonItem { }
    public partial class SelectTableCellItem : RichEditCommandBarButtonItem { }
    public partial class SelectTableColumnItem : RichEditCommandBarButtonItem { }
    public partial class SelectTableElementsItem : RichEditCommandBarSubItem { }
    public partial class SelectTableItem : RichEditCommandBarButtonItem { }
    public partial class SelectTableRowItem : RichEditCommandBarButtonItem { }
    public partial class SetDoubleParagraphSpacingItem : RichEditCommandBarCheckItem { }
    public partial class SetFloatingObjectBehindTextWrapTypeItem : RichEditCommandBarCheckItem { }
    public partial class SetFloatingObjectBottomCenterAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class SetFloatingObjectBottomLeftAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class SetFloatingObjectBottomRightAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class SetFloatingObjectInFrontOfTextWrapTypeItem : RichEditCommandBarCheckItem { }
    public partial class SetFloatingObjectMiddleCenterAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class SetFloatingObjectMiddleLeftAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class SetFloatingObjectMiddleRightAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class SetFloatingObjectSquareTextWrapTypeItem : RichEditCommandBarCheckItem { }
    public partial class SetFloatingObjectThroughTextWrapTypeItem : RichEditCommandBarCheckItem { }
    public partial class SetFloatingObjectTightTextWrapTypeItem : RichEditCommandBarCheckItem { }
    public partial class SetFloatingObjectTopAndBottomTextWrapTypeItem : RichEditCommandBarCheckItem { }
    public partial class SetFloatingObjectTopCenterAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class SetFloatingObjectTopLeftAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class SetFloatingObjectTopRightAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class SetLandscapePageOrientationItem : RichEditCommandBarCheckItem { }
    public partial class SetModerateSectionPageMarginsItem : RichEditCommandBarCheckItem { }
    public partial class SetNarrowSectionPageMarginsItem : RichEditCommandBarCheckItem { }
    public partial class SetNormalSectionPageMarginsItem : RichEditCommandBarCheckItem { }
    public partial class SetParagraphHeadingLevelItem : RichEditCommandBarButtonItem { }
    public partial class SetPortraitPageOrientationItem : RichEditCommandBarCheckItem { }
    public partial class SetSectionLineNumberingContinuousItem : RichEditCommandBarCheckItem { }
    public partial class SetSectionLineNumberingNoneItem : RichEditCommandBarCheckItem { }
    public partial class SetSectionLineNumberingRestartNewPageItem : RichEditCommandBarCheckItem { }
    public partial class SetSectionLineNumberingRestartNewSectionItem : RichEditCommandBarCheckItem { }
    public partial class SetSectionOneColumnItem : RichEditCommandBarCheckItem { }
    public partial class SetSectionThreeColumnsItem : RichEditCommandBarCheckItem { }
    public partial class SetSectionTwoColumnsItem : RichEditCommandBarCheckItem { }
    public partial class SetSesquialteralParagraphSpacingItem : RichEditCommandBarCheckItem { }
    public partial class SetSingleParagraphSpacingItem : RichEditCommandBarCheckItem { }
    public partial class SetWideSectionPageMarginsItem : RichEditCommandBarCheckItem { }
    public partial class ShowAllFieldCodesItem : RichEditCommandBarButtonItem { }
    public partial class ShowAllFieldResultsItem : RichEditCommandBarButtonItem { }
    public partial class ShowColumnsSetupFormItem : RichEditCommandBarButtonItem { }
    public partial class ShowDeleteTableCellsFormItem : RichEditCommandBarButtonItem { }
    public partial class ShowEditStyleFormItem : RichEditCommandBarButtonItem { }
    public partial class ShowFontFormItem : RichEditCommandBarButtonItem { }
    public partial class ShowInsertTableCellsFormItem : RichEditCommandBarButtonItem { }
    public partial class ShowLineNumberingFormItem : RichEditCommandBarButtonItem { }
    public partial class ShowLineSpacingFormItem : RichEditCommandBarButtonItem { }
    public partial class ShowParagraphFormItem : RichEditCommandBarButtonItem { }
    public partial class ShowSplitTableCellsForm : RichEditCommandBarButtonItem { }
    public partial class ShowTablePropertiesFormItem : RichEditCommandBarButtonItem { }
    public partial class SplitTableItem : RichEditCommandBarButtonItem { }
    public partial class SwitchToDraftViewItem : RichEditCommandBarCheckItem { }
    public partial class SwitchToPrintLayoutViewItem : RichEditCommandBarCheckItem { }
    public partial class SwitchToSimpleViewItem : RichEditCommandBarCheckItem { }
    public partial class ToggleBulletedListItem : RichEditCommandBarCheckItem { }
    public partial class ToggleDifferentFirstPageItem : RichEditCommandBarCheckItem { }
    public partial class ToggleDifferentOddAndEvenPagesItem : RichEditCommandBarCheckItem { }
    public partial class ToggleFontBoldItem : RichEditCommandBarCheckItem { }
    public partial class ToggleFontDoubleStrikeoutItem : RichEditCommandBarCheckItem { }
    public partial class ToggleFontDoubleUnderlineItem : RichEditCommandBarCheckItem { }
    public partial class ToggleFontItalicItem : RichEditCommandBarCheckItem { }
    public partial class ToggleFontStrikeoutItem : RichEditCommandBarCheckItem { }
    public partial class ToggleFontSubscriptItem : RichEditCommandBarCheckItem { }
    public partial class ToggleFontSuperscriptItem : RichEditCommandBarCheckItem { }
    public partial class ToggleFontUnderlineItem : RichEditCommandBarCheckItem { }
    public partial class ToggleLinkToPreviousItem : RichEditCommandBarCheckItem { }
    public partial class ToggleMultiLevelListItem : RichEditCommandBarCheckItem { }
    public partial class ToggleNumberingListItem : RichEditCommandBarCheckItem { }
    public partial class ToggleParagraphAlignmentCenterItem : RichEditCommandBarCheckItem { }
    public partial class ToggleParagraphAlignmentJustifyItem : RichEditCommandBarCheckItem { }
    public partial class ToggleParagraphAlignmentLeftItem : RichEditCommandBarCheckItem { }
    public partial class ToggleParagraphAlignmentRightItem : RichEditCommandBarCheckItem { }
    public partial class ToggleParagraphSuppressLineNumbersItem : RichEditCommandBarCheckItem { }
    public partial class ToggleShowHorizontalRulerItem : RichEditCommandBarCheckItem { }
    public partial class ToggleShowTableGridLinesItem : RichEditCommandBarCheckItem { }
    public partial class ToggleShowVerticalRulerItem : RichEditCommandBarCheckItem { }
    public partial class ToggleShowWhitespaceItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableAutoFitContentsItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableAutoFitItem : RichEditCommandBarSubItem { }
    public partial class ToggleTableAutoFitWindowItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsAllBordersItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsBottomBorderItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsBottomCenterAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsBottomLeftAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsBottomRightAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsInsideBorderItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsInsideHorizontalBorderItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsInsideVerticalBorderItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsLeftBorderItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsMiddleCenterAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsMiddleLeftAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsMiddleRightAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsOutsideBorderItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsRightBorderItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsTopBorderItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsTopCenterAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsTopLeftAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableCellsTopRightAlignmentItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTableFixedColumnWidthItem : RichEditCommandBarCheckItem { }
    public partial class ToggleTextCaseItem : RichEditCommandBarCheckItem { }
    public partial class ToggleViewMergedDataItem : RichEditCommandBarCheckItem { }
    public partial class UndoItem : RichEditCommandBarButtonItem { }
    public partial class UnprotectDocumentItem : RichEditCommandBarButtonItem { }
    public partial class UpdateTableOfContentsItem : RichEditCommandBarButtonItem { }
    public partial class ZoomInItem : RichEditCommandBarButtonItem { }
    public partial class ZoomOutItem : RichEditCommandBarButtonItem { }
    public partial class FileRibbonPage : RibbonPage { }
    public partial class FloatingPictureToolsFormatPage : RibbonPage { }
    public partial class HeaderFooterToolsDesignRibbonPage : RibbonPage { }
    public partial class HomeRibbonPage : RibbonPage { }
    public partial class InsertRibbonPage : RibbonPage { }
    public partial class MailingsRibbonPage : RibbonPage { }
    public partial class PageLayoutRibbonPage : RibbonPage { }
    public partial class ReferencesRibbonPage : RibbonPage { }
    public partial class ReviewRibbonPage : RibbonPage { }
    public partial class ViewRibbonPage : RibbonPage { }
    public partial class CaptionsRibbonPageGroup : RibbonPageGroup { }
    public partial class ClipboardRibbonPageGroup : RibbonPageGroup { }
    public partial class CommonRibbonPageGroup : RibbonPageGroup { }
    public partial class DocumentProofingRibbonPageGroup : RibbonPageGroup { }
    public partial class DocumentProtectionRibbonPageGroup : RibbonPageGroup { }
    public partial class DocumentViewsRibbonPageGroup : RibbonPageGroup { }
    public partial class EditingRibbonPageGroup : RibbonPageGroup { }
    public partial class FloatingPictureToolsArrangePageGroup : RibbonPageGroup { }
    public partial class FloatingPictureToolsShapeStylesPageGroup : RibbonPageGroup { }
    public partial class FontRibbonPageGroup : RibbonPageGroup { }
    public partial class HeaderFooterRibbonPageGroup : RibbonPageGroup { }
    public partial class HeaderFooterToolsDesignCloseRibbonPageGroup : RibbonPageGroup { }
    public partial class HeaderFooterToolsDesignNavigationRibbonPageGroup : RibbonPageGroup { }
    public partial class HeaderFooterToolsDesignOptionsRibbonPageGroup : RibbonPageGroup { }
    public partial class IllustrationsRibbonPageGroup : RibbonPageGroup { }
    public partial class LinksRibbonPageGroup : RibbonPageGroup { }
    public partial class MailMergeRibbonPageGroup : RibbonPageGroup { }
    public partial class PageSetupRibbonPageGroup : RibbonPageGroup { }
    public partial class PagesRibbonPageGroup : RibbonPageGroup { }
    public partial class ParagraphRibbonPageGroup : RibbonPageGroup { }
    public partial class ShowRibbonPageGroup : RibbonPageGroup { }
    public partial class StylesRibbonPageGroup : RibbonPageGroup { }
    public partial class SymbolsRibbonPageGroup : RibbonPageGroup { }
    public partial class TableAlignmentRibbonPageGroup : RibbonPageGroup { }
    public partial class TableCellSizeRibbonPageGroup : RibbonPageGroup { }
    public partial class TableDrawBordersRibbonPageGroup : RibbonPageGroup { }
    public partial class TableMergeRibbonPageGroup : RibbonPageGroup { }
    public partial class TableOfContentsRibbonPageGroup : RibbonPageGroup { }
    public partial class TableRowsAndColumnsRibbonPageGroup : RibbonPageGroup { }
    public partial class TableStylesRibbonPageGroup : RibbonPageGroup { }
    public partial class TableTableRibbonPageGroup : RibbonPageGroup { }
    public partial class TablesRibbonPageGroup : RibbonPageGroup { }
    public partial class TextRibbonPageGroup : RibbonPageGroup { }
    public partial class ZoomRibbonPageGroup : RibbonPageGroup { }
    public partial class FloatingPictureToolsRibbonPageCategory : RibbonPageCategory { public RichEditControl Control { get; set; } }
}

namespace DevExpress.XtraRichEdit.Design {
    public partial class RepositoryItemRichEditStyleEdit : DevExpress.XtraEditors.Repository.RepositoryItemComboBox { public RichEditControl Control { get; set; } }
    public partial class RepositoryItemRichEditFontSizeEdit : DevExpress.XtraEditors.Repository.RepositoryItemComboBox { public RichEditControl Control { get; set; } }
}

namespace DevExpress.XtraRichEdit.Forms.Design {
    public partial class RepositoryItemBorderLineStyle : DevExpress.XtraEditors.Repository.RepositoryItemComboBox { public RichEditControl Control { get; set; } }
    public partial class RepositoryItemBorderLineWeight : DevExpress.XtraEditors.Repository.RepositoryItemComboBox { public RichEditControl Control { get; set; } }
    public partial class RepositoryItemFloatingObjectOutlineWeight : DevExpress.XtraEditors.Repository.RepositoryItemComboBox { public RichEditControl Control { get; set; } }
}
