Namespace PA
Partial Class frmXEditor
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmXEditor))
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.ToggleParagraphAlignmentCenterItem1.Id = 29
        Me.ToggleParagraphAlignmentCenterItem1.ImageOptions.Image = CType(resources.GetObject("ToggleParagraphAlignmentCenterItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentCenterItem1.ImageOptions.LargeImage = CType(resources.GetObject("ToggleParagraphAlignmentCenterItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentCenterItem1.Name = "ToggleParagraphAlignmentCenterItem1"
        Me.ToggleParagraphAlignmentRightItem1.Id = 30
        Me.ToggleParagraphAlignmentRightItem1.ImageOptions.Image = CType(resources.GetObject("ToggleParagraphAlignmentRightItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentRightItem1.ImageOptions.LargeImage = CType(resources.GetObject("ToggleParagraphAlignmentRightItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentRightItem1.Name = "ToggleParagraphAlignmentRightItem1"
        Me.ToggleParagraphAlignmentJustifyItem1.Id = 31
        Me.ToggleParagraphAlignmentJustifyItem1.ImageOptions.Image = CType(resources.GetObject("ToggleParagraphAlignmentJustifyItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentJustifyItem1.ImageOptions.LargeImage = CType(resources.GetObject("ToggleParagraphAlignmentJustifyItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ToggleParagraphAlignmentJustifyItem1.Name = "ToggleParagraphAlignmentJustifyItem1"
        Me.ChangeParagraphLineSpacingItem1.Id = 32
        Me.ChangeParagraphLineSpacingItem1.ImageOptions.Image = CType(resources.GetObject("ChangeParagraphLineSpacingItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ChangeParagraphLineSpacingItem1.ImageOptions.LargeImage = CType(resources.GetObject("ChangeParagraphLineSpacingItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ChangeParagraphLineSpacingItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetSingleParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetSesquialteralParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetDoubleParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowLineSpacingFormItem1), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.KeyTip, Me.AddSpacingBeforeParagraphItem1, "", False, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard, "B", ""), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingBeforeParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.AddSpacingAfterParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingAfterParagraphItem1)})
        Me.ChangeParagraphLineSpacingItem1.Name = "ChangeParagraphLineSpacingItem1"
        Me.SetSingleParagraphSpacingItem1.Id = 33
        Me.SetSingleParagraphSpacingItem1.Name = "SetSingleParagraphSpacingItem1"
        Me.SetSesquialteralParagraphSpacingItem1.Id = 34
        Me.SetSesquialteralParagraphSpacingItem1.Name = "SetSesquialteralParagraphSpacingItem1"
        Me.SetDoubleParagraphSpacingItem1.Id = 35
        Me.SetDoubleParagraphSpacingItem1.Name = "SetDoubleParagraphSpacingItem1"
        Me.ShowLineSpacingFormItem1.Id = 36
        Me.ShowLineSpacingFormItem1.Name = "ShowLineSpacingFormItem1"
        Me.AddSpacingBeforeParagraphItem1.Id = 37
        Me.AddSpacingBeforeParagraphItem1.Name = "AddSpacingBeforeParagraphItem1"
        Me.RemoveSpacingBeforeParagraphItem1.Id = 38
        Me.RemoveSpacingBeforeParagraphItem1.Name = "RemoveSpacingBeforeParagraphItem1"
        Me.AddSpacingAfterParagraphItem1.Id = 39
        Me.AddSpacingAfterParagraphItem1.Name = "AddSpacingAfterParagraphItem1"
        Me.RemoveSpacingAfterParagraphItem1.Id = 40
        Me.RemoveSpacingAfterParagraphItem1.Name = "RemoveSpacingAfterParagraphItem1"
        Me.ToggleNumberingListItem1.Id = 41
        Me.ToggleNumberingListItem1.ImageOptions.Image = CType(resources.GetObject("ToggleNumberingListItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ToggleNumberingListItem1.ImageOptions.LargeImage = CType(resources.GetObject("ToggleNumberingListItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ToggleNumberingListItem1.Name = "ToggleNumberingListItem1"
        Me.ToggleBulletedListItem1.Id = 42
        Me.ToggleBulletedListItem1.ImageOptions.Image = CType(resources.GetObject("ToggleBulletedListItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ToggleBulletedListItem1.ImageOptions.LargeImage = CType(resources.GetObject("ToggleBulletedListItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ToggleBulletedListItem1.Name = "ToggleBulletedListItem1"
        Me.ToggleMultiLevelListItem1.Id = 43
        Me.ToggleMultiLevelListItem1.ImageOptions.Image = CType(resources.GetObject("ToggleMultiLevelListItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ToggleMultiLevelListItem1.ImageOptions.LargeImage = CType(resources.GetObject("ToggleMultiLevelListItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ToggleMultiLevelListItem1.Name = "ToggleMultiLevelListItem1"
        Me.DecreaseIndentItem1.Id = 44
        Me.DecreaseIndentItem1.ImageOptions.Image = CType(resources.GetObject("DecreaseIndentItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.DecreaseIndentItem1.ImageOptions.LargeImage = CType(resources.GetObject("DecreaseIndentItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.DecreaseIndentItem1.Name = "DecreaseIndentItem1"
        Me.IncreaseIndentItem1.Id = 45
        Me.IncreaseIndentItem1.ImageOptions.Image = CType(resources.GetObject("IncreaseIndentItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.IncreaseIndentItem1.ImageOptions.LargeImage = CType(resources.GetObject("IncreaseIndentItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.IncreaseIndentItem1.Name = "IncreaseIndentItem1"
        Me.ToggleShowWhitespaceItem1.Id = 46
        Me.ToggleShowWhitespaceItem1.ImageOptions.Image = CType(resources.GetObject("ToggleShowWhitespaceItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ToggleShowWhitespaceItem1.ImageOptions.LargeImage = CType(resources.GetObject("ToggleShowWhitespaceItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ToggleShowWhitespaceItem1.Name = "ToggleShowWhitespaceItem1"
        Me.ShowParagraphFormItem1.Id = 47
        Me.ShowParagraphFormItem1.ImageOptions.Image = CType(resources.GetObject("ShowParagraphFormItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ShowParagraphFormItem1.ImageOptions.LargeImage = CType(resources.GetObject("ShowParagraphFormItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ShowParagraphFormItem1.Name = "ShowParagraphFormItem1"
        Me.ChangeStyleItem1.Edit = Me.RepositoryItemRichEditStyleEdit1
        Me.ChangeStyleItem1.Id = 48
        Me.ChangeStyleItem1.Name = "ChangeStyleItem1"
        Me.RepositoryItemRichEditStyleEdit1.AutoHeight = False
        Me.RepositoryItemRichEditStyleEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemRichEditStyleEdit1.Control = Me.rtfEdit
        Me.RepositoryItemRichEditStyleEdit1.Name = "RepositoryItemRichEditStyleEdit1"
        Me.FindItem1.Id = 49
        Me.FindItem1.ImageOptions.Image = CType(resources.GetObject("FindItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.FindItem1.ImageOptions.LargeImage = CType(resources.GetObject("FindItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.FindItem1.Name = "FindItem1"
        Me.ReplaceItem1.Id = 50
        Me.ReplaceItem1.ImageOptions.Image = CType(resources.GetObject("ReplaceItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ReplaceItem1.ImageOptions.LargeImage = CType(resources.GetObject("ReplaceItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ReplaceItem1.Name = "ReplaceItem1"
        Me.InsertPageBreakItem1.Id = 51
        Me.InsertPageBreakItem1.ImageOptions.Image = CType(resources.GetObject("InsertPageBreakItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.InsertPageBreakItem1.ImageOptions.LargeImage = CType(resources.GetObject("InsertPageBreakItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.InsertPageBreakItem1.Name = "InsertPageBreakItem1"
        Me.InsertTableItem1.Caption = "Insert Table"
        Me.InsertTableItem1.Id = 52
        Me.InsertTableItem1.ImageOptions.Image = CType(resources.GetObject("InsertTableItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.InsertTableItem1.ImageOptions.LargeImage = CType(resources.GetObject("InsertTableItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.InsertTableItem1.Name = "InsertTableItem1"
        Me.InsertPictureItem1.Id = 53
        Me.InsertPictureItem1.ImageOptions.Image = CType(resources.GetObject("InsertPictureItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.InsertPictureItem1.ImageOptions.LargeImage = CType(resources.GetObject("InsertPictureItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.InsertPictureItem1.Name = "InsertPictureItem1"
        Me.InsertBookmarkItem1.Id = 54
        Me.InsertBookmarkItem1.ImageOptions.Image = CType(resources.GetObject("InsertBookmarkItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.InsertBookmarkItem1.ImageOptions.LargeImage = CType(resources.GetObject("InsertBookmarkItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.InsertBookmarkItem1.Name = "InsertBookmarkItem1"
        Me.InsertHyperlinkItem1.Id = 55
        Me.InsertHyperlinkItem1.ImageOptions.Image = CType(resources.GetObject("InsertHyperlinkItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.InsertHyperlinkItem1.ImageOptions.LargeImage = CType(resources.GetObject("InsertHyperlinkItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.InsertHyperlinkItem1.Name = "InsertHyperlinkItem1"
        Me.EditPageHeaderItem1.Id = 56
        Me.EditPageHeaderItem1.ImageOptions.Image = CType(resources.GetObject("EditPageHeaderItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.EditPageHeaderItem1.ImageOptions.LargeImage = CType(resources.GetObject("EditPageHeaderItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.EditPageHeaderItem1.Name = "EditPageHeaderItem1"
        Me.EditPageFooterItem1.Id = 57
        Me.EditPageFooterItem1.ImageOptions.Image = CType(resources.GetObject("EditPageFooterItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.EditPageFooterItem1.ImageOptions.LargeImage = CType(resources.GetObject("EditPageFooterItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.EditPageFooterItem1.Name = "EditPageFooterItem1"
        Me.InsertPageNumberItem1.Id = 58
        Me.InsertPageNumberItem1.ImageOptions.Image = CType(resources.GetObject("InsertPageNumberItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.InsertPageNumberItem1.ImageOptions.LargeImage = CType(resources.GetObject("InsertPageNumberItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.InsertPageNumberItem1.Name = "InsertPageNumberItem1"
        Me.InsertPageCountItem1.Id = 59
        Me.InsertPageCountItem1.ImageOptions.Image = CType(resources.GetObject("InsertPageCountItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.InsertPageCountItem1.ImageOptions.LargeImage = CType(resources.GetObject("InsertPageCountItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.InsertPageCountItem1.Name = "InsertPageCountItem1"
        Me.GoToPageHeaderItem1.Id = 60
        Me.GoToPageHeaderItem1.ImageOptions.Image = CType(resources.GetObject("GoToPageHeaderItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.GoToPageHeaderItem1.ImageOptions.LargeImage = CType(resources.GetObject("GoToPageHeaderItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.GoToPageHeaderItem1.Name = "GoToPageHeaderItem1"
        Me.GoToPageFooterItem1.Id = 61
        Me.GoToPageFooterItem1.ImageOptions.Image = CType(resources.GetObject("GoToPageFooterItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.GoToPageFooterItem1.ImageOptions.LargeImage = CType(resources.GetObject("GoToPageFooterItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.GoToPageFooterItem1.Name = "GoToPageFooterItem1"
        Me.GoToPreviousHeaderFooterItem1.Id = 62
        Me.GoToPreviousHeaderFooterItem1.ImageOptions.Image = CType(resources.GetObject("GoToPreviousHeaderFooterItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.GoToPreviousHeaderFooterItem1.ImageOptions.LargeImage = CType(resources.GetObject("GoToPreviousHeaderFooterItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.GoToPreviousHeaderFooterItem1.Name = "GoToPreviousHeaderFooterItem1"
        Me.GoToNextHeaderFooterItem1.Id = 63
        Me.GoToNextHeaderFooterItem1.ImageOptions.Image = CType(resources.GetObject("GoToNextHeaderFooterItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.GoToNextHeaderFooterItem1.ImageOptions.LargeImage = CType(resources.GetObject("GoToNextHeaderFooterItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.GoToNextHeaderFooterItem1.Name = "GoToNextHeaderFooterItem1"
        Me.ToggleLinkToPreviousItem1.Id = 64
        Me.ToggleLinkToPreviousItem1.ImageOptions.Image = CType(resources.GetObject("ToggleLinkToPreviousItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ToggleLinkToPreviousItem1.ImageOptions.LargeImage = CType(resources.GetObject("ToggleLinkToPreviousItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ToggleLinkToPreviousItem1.Name = "ToggleLinkToPreviousItem1"
        Me.ToggleDifferentFirstPageItem1.Id = 65
        Me.ToggleDifferentFirstPageItem1.ImageOptions.Image = CType(resources.GetObject("ToggleDifferentFirstPageItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ToggleDifferentFirstPageItem1.ImageOptions.LargeImage = CType(resources.GetObject("ToggleDifferentFirstPageItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ToggleDifferentFirstPageItem1.Name = "ToggleDifferentFirstPageItem1"
        Me.ToggleDifferentOddAndEvenPagesItem1.Id = 66
        Me.ToggleDifferentOddAndEvenPagesItem1.ImageOptions.Image = CType(resources.GetObject("ToggleDifferentOddAndEvenPagesItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ToggleDifferentOddAndEvenPagesItem1.ImageOptions.LargeImage = CType(resources.GetObject("ToggleDifferentOddAndEvenPagesItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ToggleDifferentOddAndEvenPagesItem1.Name = "ToggleDifferentOddAndEvenPagesItem1"
        Me.ClosePageHeaderFooterItem1.Id = 67
        Me.ClosePageHeaderFooterItem1.ImageOptions.Image = CType(resources.GetObject("ClosePageHeaderFooterItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ClosePageHeaderFooterItem1.ImageOptions.LargeImage = CType(resources.GetObject("ClosePageHeaderFooterItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ClosePageHeaderFooterItem1.Name = "ClosePageHeaderFooterItem1"
        Me.InsertSymbolItem1.Id = 68
        Me.InsertSymbolItem1.ImageOptions.Image = CType(resources.GetObject("InsertSymbolItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.InsertSymbolItem1.ImageOptions.LargeImage = CType(resources.GetObject("InsertSymbolItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.InsertSymbolItem1.Name = "InsertSymbolItem1"
        Me.ChangeSectionPageMarginsItem1.Id = 69
        Me.ChangeSectionPageMarginsItem1.ImageOptions.Image = CType(resources.GetObject("ChangeSectionPageMarginsItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ChangeSectionPageMarginsItem1.ImageOptions.LargeImage = CType(resources.GetObject("ChangeSectionPageMarginsItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ChangeSectionPageMarginsItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetNormalSectionPageMarginsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetNarrowSectionPageMarginsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetModerateSectionPageMarginsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetWideSectionPageMarginsItem1)})
        Me.ChangeSectionPageMarginsItem1.Name = "ChangeSectionPageMarginsItem1"
        Me.SetNormalSectionPageMarginsItem1.Id = 70
        Me.SetNormalSectionPageMarginsItem1.Name = "SetNormalSectionPageMarginsItem1"
        Me.SetNarrowSectionPageMarginsItem1.Id = 71
        Me.SetNarrowSectionPageMarginsItem1.Name = "SetNarrowSectionPageMarginsItem1"
        Me.SetModerateSectionPageMarginsItem1.Id = 72
        Me.SetModerateSectionPageMarginsItem1.Name = "SetModerateSectionPageMarginsItem1"
        Me.SetWideSectionPageMarginsItem1.Id = 73
        Me.SetWideSectionPageMarginsItem1.Name = "SetWideSectionPageMarginsItem1"
        Me.ChangeSectionPageOrientationItem1.Id = 74
        Me.ChangeSectionPageOrientationItem1.ImageOptions.Image = CType(resources.GetObject("ChangeSectionPageOrientationItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ChangeSectionPageOrientationItem1.ImageOptions.LargeImage = CType(resources.GetObject("ChangeSectionPageOrientationItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ChangeSectionPageOrientationItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetPortraitPageOrientationItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetLandscapePageOrientationItem1)})
        Me.ChangeSectionPageOrientationItem1.Name = "ChangeSectionPageOrientationItem1"
        Me.SetPortraitPageOrientationItem1.Id = 75
        Me.SetPortraitPageOrientationItem1.Name = "SetPortraitPageOrientationItem1"
        Me.SetLandscapePageOrientationItem1.Id = 76
        Me.SetLandscapePageOrientationItem1.Name = "SetLandscapePageOrientationItem1"
        Me.InsertMergeFieldItem1.Id = 77
        Me.InsertMergeFieldItem1.ImageOptions.Image = CType(resources.GetObject("InsertMergeFieldItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.InsertMergeFieldItem1.ImageOptions.LargeImage = CType(resources.GetObject("InsertMergeFieldItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.InsertMergeFieldItem1.Name = "InsertMergeFieldItem1"
        Me.ShowAllFieldCodesItem1.Id = 78
        Me.ShowAllFieldCodesItem1.ImageOptions.Image = CType(resources.GetObject("ShowAllFieldCodesItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ShowAllFieldCodesItem1.ImageOptions.LargeImage = CType(resources.GetObject("ShowAllFieldCodesItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ShowAllFieldCodesItem1.Name = "ShowAllFieldCodesItem1"
        Me.ShowAllFieldResultsItem1.Id = 79
        Me.ShowAllFieldResultsItem1.ImageOptions.Image = CType(resources.GetObject("ShowAllFieldResultsItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ShowAllFieldResultsItem1.ImageOptions.LargeImage = CType(resources.GetObject("ShowAllFieldResultsItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ShowAllFieldResultsItem1.Name = "ShowAllFieldResultsItem1"
        Me.ToggleViewMergedDataItem1.Id = 80
        Me.ToggleViewMergedDataItem1.ImageOptions.Image = CType(resources.GetObject("ToggleViewMergedDataItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ToggleViewMergedDataItem1.ImageOptions.LargeImage = CType(resources.GetObject("ToggleViewMergedDataItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ToggleViewMergedDataItem1.Name = "ToggleViewMergedDataItem1"
        Me.SwitchToSimpleViewItem1.Id = 81
        Me.SwitchToSimpleViewItem1.ImageOptions.Image = CType(resources.GetObject("SwitchToSimpleViewItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.SwitchToSimpleViewItem1.ImageOptions.LargeImage = CType(resources.GetObject("SwitchToSimpleViewItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.SwitchToSimpleViewItem1.Name = "SwitchToSimpleViewItem1"
        Me.SwitchToDraftViewItem1.Id = 82
        Me.SwitchToDraftViewItem1.ImageOptions.Image = CType(resources.GetObject("SwitchToDraftViewItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.SwitchToDraftViewItem1.ImageOptions.LargeImage = CType(resources.GetObject("SwitchToDraftViewItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.SwitchToDraftViewItem1.Name = "SwitchToDraftViewItem1"
        Me.SwitchToPrintLayoutViewItem1.Id = 83
        Me.SwitchToPrintLayoutViewItem1.ImageOptions.Image = CType(resources.GetObject("SwitchToPrintLayoutViewItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.SwitchToPrintLayoutViewItem1.ImageOptions.LargeImage = CType(resources.GetObject("SwitchToPrintLayoutViewItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.SwitchToPrintLayoutViewItem1.Name = "SwitchToPrintLayoutViewItem1"
        Me.ZoomOutItem1.Id = 84
        Me.ZoomOutItem1.ImageOptions.Image = CType(resources.GetObject("ZoomOutItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ZoomOutItem1.ImageOptions.LargeImage = CType(resources.GetObject("ZoomOutItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ZoomOutItem1.Name = "ZoomOutItem1"
        Me.ZoomInItem1.Id = 85
        Me.ZoomInItem1.ImageOptions.Image = CType(resources.GetObject("ZoomInItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.ZoomInItem1.ImageOptions.LargeImage = CType(resources.GetObject("ZoomInItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ZoomInItem1.Name = "ZoomInItem1"
        Me.InsertTableRowAboveItem1.Id = 86
        Me.InsertTableRowAboveItem1.ImageOptions.Image = CType(resources.GetObject("InsertTableRowAboveItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.InsertTableRowAboveItem1.ImageOptions.LargeImage = CType(resources.GetObject("InsertTableRowAboveItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.InsertTableRowAboveItem1.Name = "InsertTableRowAboveItem1"
        Me.InsertTableRowBelowItem1.Id = 87
        Me.InsertTableRowBelowItem1.ImageOptions.Image = CType(resources.GetObject("InsertTableRowBelowItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.InsertTableRowBelowItem1.ImageOptions.LargeImage = CType(resources.GetObject("InsertTableRowBelowItem1.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.InsertTableRowBelowItem1.Name = "InsertTableRowBelowItem1"
        Me.ImportMSWord.Caption = "Import MS Word"
        Me.ImportMSWord.Id = 88
        Me.ImportMSWord.ImageOptions.Image = CType(resources.GetObject("ImportMSWord.ImageOptions.Image"), System.Drawing.Image)
        Me.ImportMSWord.ImageOptions.LargeImage = CType(resources.GetObject("ImportMSWord.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.ImportMSWord.Name = "ImportMSWord"
        Me.BarButtonGroup1.Caption = "BarButtonGroup1"
        Me.BarButtonGroup1.Id = 96
        Me.BarButtonGroup1.Name = "BarButtonGroup1"
        Me.SendEmail.Caption = "Send Email"
        Me.SendEmail.Id = 97
        Me.SendEmail.ImageOptions.Image = CType(resources.GetObject("SendEmail.ImageOptions.Image"), System.Drawing.Image)
        Me.SendEmail.ImageOptions.LargeImage = CType(resources.GetObject("SendEmail.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.SendEmail.Name = "SendEmail"
        Me.paSave.Caption = "&Save"
        Me.paSave.Id = 98
        Me.paSave.ImageOptions.Image = CType(resources.GetObject("paSave.ImageOptions.Image"), System.Drawing.Image)
        Me.paSave.ImageOptions.LargeImage = CType(resources.GetObject("paSave.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.paSave.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S))
        Me.paSave.Name = "paSave"
        ToolTipTitleItem1.Text = "Save (Ctrl+S)"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Save"
        SuperToolTip7.Items.Add(ToolTipTitleItem1)
        SuperToolTip7.Items.Add(ToolTipItem9)
        Me.paSave.SuperTip = SuperToolTip7
        Me.paSaveAs.Caption = "Save As"
        Me.paSaveAs.Id = 99
        Me.paSaveAs.ImageOptions.Image = CType(resources.GetObject("paSaveAs.ImageOptions.Image"), System.Drawing.Image)
        Me.paSaveAs.ImageOptions.LargeImage = CType(resources.GetObject("paSaveAs.ImageOptions.LargeImage"), System.Drawing.Image)
        Me.paSaveAs.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.paSaveAs.Name = "paSaveAs"
        ToolTipTitleItem2.Text = "Save As (F12)"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Save As"
        SuperToolTip8.Items.Add(ToolTipTitleItem2)
        SuperToolTip8.Items.Add(ToolTipItem10)
        Me.paSaveAs.SuperTip = SuperToolTip8
        Me.ChangeTableCellsShadingItem1.Id = 102
        Me.ChangeTableCellsShadingItem1.Name = "ChangeTableCellsShadingItem1"
        Me.ChangeTableBordersItem1.Id = 103
        Me.ChangeTableBordersItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsBottomBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsTopBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsLeftBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsRightBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ResetTableCellsAllBordersItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsAllBordersItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsOutsideBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideHorizontalBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideVerticalBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.KeyTip, Me.ToggleShowTableGridLinesItem1, "", False, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard, "TG", "")})
        Me.ChangeTableBordersItem1.Name = "ChangeTableBordersItem1"
        Me.ToggleTableCellsBottomBorderItem1.Id = 104
        Me.ToggleTableCellsBottomBorderItem1.Name = "ToggleTableCellsBottomBorderItem1"
        Me.ToggleTableCellsTopBorderItem1.Id = 105
        Me.ToggleTableCellsTopBorderItem1.Name = "ToggleTableCellsTopBorderItem1"
        Me.ToggleTableCellsLeftBorderItem1.Id = 106
        Me.ToggleTableCellsLeftBorderItem1.Name = "ToggleTableCellsLeftBorderItem1"
        Me.ToggleTableCellsRightBorderItem1.Id = 107
        Me.ToggleTableCellsRightBorderItem1.Name = "ToggleTableCellsRightBorderItem1"
        Me.ResetTableCellsAllBordersItem1.Id = 108
        Me.ResetTableCellsAllBordersItem1.Name = "ResetTableCellsAllBordersItem1"
        Me.ToggleTableCellsAllBordersItem1.Id = 109
        Me.ToggleTableCellsAllBordersItem1.Name = "ToggleTableCellsAllBordersItem1"
        Me.ToggleTableCellsOutsideBorderItem1.Id = 110
        Me.ToggleTableCellsOutsideBorderItem1.Name = "ToggleTableCellsOutsideBorderItem1"
        Me.ToggleTableCellsInsideBorderItem1.Id = 111
        Me.ToggleTableCellsInsideBorderItem1.Name = "ToggleTableCellsInsideBorderItem1"
        Me.ToggleTableCellsInsideHorizontalBorderItem1.Id = 112
        Me.ToggleTableCellsInsideHorizontalBorderItem1.Name = "ToggleTableCellsInsideHorizontalBorderItem1"
        Me.ToggleTableCellsInsideVerticalBorderItem1.Id = 113
        Me.ToggleTableCellsInsideVerticalBorderItem1.Name = "ToggleTableCellsInsideVerticalBorderItem1"
        Me.ToggleShowTableGridLinesItem1.Id = 114
        Me.ToggleShowTableGridLinesItem1.Name = "ToggleShowTableGridLinesItem1"
        Me.ChangeTableBorderLineStyleItem1.Edit = Me.RepositoryItemBorderLineStyle1
        Me.ChangeTableBorderLineStyleItem1.EditWidth = 130
        Me.ChangeTableBorderLineStyleItem1.Id = 115
        Me.ChangeTableBorderLineStyleItem1.Name = "ChangeTableBorderLineStyleItem1"
        Me.RepositoryItemBorderLineStyle1.AutoHeight = False
        Me.RepositoryItemBorderLineStyle1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemBorderLineStyle1.Control = Me.rtfEdit
        Me.RepositoryItemBorderLineStyle1.Name = "RepositoryItemBorderLineStyle1"
        Me.ChangeTableBorderLineWeightItem1.Edit = Me.RepositoryItemBorderLineWeight1
        Me.ChangeTableBorderLineWeightItem1.EditValue = 20
        Me.ChangeTableBorderLineWeightItem1.EditWidth = 130
        Me.ChangeTableBorderLineWeightItem1.Id = 116
        Me.ChangeTableBorderLineWeightItem1.Name = "ChangeTableBorderLineWeightItem1"
        Me.RepositoryItemBorderLineWeight1.AutoHeight = False
        Me.RepositoryItemBorderLineWeight1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemBorderLineWeight1.Control = Me.rtfEdit
        Me.RepositoryItemBorderLineWeight1.Name = "RepositoryItemBorderLineWeight1"
        Me.ChangeTableBorderColorItem1.Id = 117
        Me.ChangeTableBorderColorItem1.Name = "ChangeTableBorderColorItem1"
        Me.SelectTableElementsItem1.Id = 118
        Me.SelectTableElementsItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableCellItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableColumnItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableRowItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableItem1)})
        Me.SelectTableElementsItem1.Name = "SelectTableElementsItem1"
        Me.SelectTableCellItem1.Id = 119
        Me.SelectTableCellItem1.Name = "SelectTableCellItem1"
        Me.SelectTableColumnItem1.Id = 120
        Me.SelectTableColumnItem1.Name = "SelectTableColumnItem1"
        Me.SelectTableRowItem1.Id = 121
        Me.SelectTableRowItem1.Name = "SelectTableRowItem1"
        Me.SelectTableItem1.Id = 122
        Me.SelectTableItem1.Name = "SelectTableItem1"
        Me.ShowTablePropertiesFormItem1.Id = 123
        Me.ShowTablePropertiesFormItem1.Name = "ShowTablePropertiesFormItem1"
        Me.DeleteTableElementsItem1.Id = 124
        Me.DeleteTableElementsItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ShowDeleteTableCellsFormItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteTableColumnsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteTableRowsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteTableItem1)})
        Me.DeleteTableElementsItem1.Name = "DeleteTableElementsItem1"
        Me.ShowDeleteTableCellsFormItem1.Id = 125
        Me.ShowDeleteTableCellsFormItem1.Name = "ShowDeleteTableCellsFormItem1"
        Me.DeleteTableColumnsItem1.Id = 126
        Me.DeleteTableColumnsItem1.Name = "DeleteTableColumnsItem1"
        Me.DeleteTableRowsItem1.Id = 127
        Me.DeleteTableRowsItem1.Name = "DeleteTableRowsItem1"
        Me.DeleteTableItem1.Id = 128
        Me.DeleteTableItem1.Name = "DeleteTableItem1"
        Me.InsertTableColumnToLeftItem1.Id = 129
        Me.InsertTableColumnToLeftItem1.Name = "InsertTableColumnToLeftItem1"
        Me.InsertTableColumnToRightItem1.Id = 130
        Me.InsertTableColumnToRightItem1.Name = "InsertTableColumnToRightItem1"
        Me.MergeTableCellsItem1.Id = 131
        Me.MergeTableCellsItem1.Name = "MergeTableCellsItem1"
        Me.ShowSplitTableCellsForm1.Id = 132
        Me.ShowSplitTableCellsForm1.Name = "ShowSplitTableCellsForm1"
        Me.SplitTableItem1.Id = 133
        Me.SplitTableItem1.Name = "SplitTableItem1"
        Me.ToggleTableAutoFitItem1.Id = 134
        Me.ToggleTableAutoFitItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableAutoFitContentsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableAutoFitWindowItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableFixedColumnWidthItem1)})
        Me.ToggleTableAutoFitItem1.Name = "ToggleTableAutoFitItem1"
        Me.ToggleTableAutoFitContentsItem1.Id = 135
        Me.ToggleTableAutoFitContentsItem1.Name = "ToggleTableAutoFitContentsItem1"
        Me.ToggleTableAutoFitWindowItem1.Id = 136
        Me.ToggleTableAutoFitWindowItem1.Name = "ToggleTableAutoFitWindowItem1"
        Me.ToggleTableFixedColumnWidthItem1.Id = 137
        Me.ToggleTableFixedColumnWidthItem1.Name = "ToggleTableFixedColumnWidthItem1"
        Me.ToggleTableCellsTopLeftAlignmentItem1.Id = 138
        Me.ToggleTableCellsTopLeftAlignmentItem1.Name = "ToggleTableCellsTopLeftAlignmentItem1"
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.Id = 139
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.Name = "ToggleTableCellsMiddleLeftAlignmentItem1"
        Me.ToggleTableCellsBottomLeftAlignmentItem1.Id = 140
        Me.ToggleTableCellsBottomLeftAlignmentItem1.Name = "ToggleTableCellsBottomLeftAlignmentItem1"
        Me.ToggleTableCellsTopCenterAlignmentItem1.Id = 141
        Me.ToggleTableCellsTopCenterAlignmentItem1.Name = "ToggleTableCellsTopCenterAlignmentItem1"
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.Id = 142
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.Name = "ToggleTableCellsMiddleCenterAlignmentItem1"
        Me.ToggleTableCellsBottomCenterAlignmentItem1.Id = 143
        Me.ToggleTableCellsBottomCenterAlignmentItem1.Name = "ToggleTableCellsBottomCenterAlignmentItem1"
        Me.ToggleTableCellsTopRightAlignmentItem1.Id = 144
        Me.ToggleTableCellsTopRightAlignmentItem1.Name = "ToggleTableCellsTopRightAlignmentItem1"
        Me.ToggleTableCellsMiddleRightAlignmentItem1.Id = 145
        Me.ToggleTableCellsMiddleRightAlignmentItem1.Name = "ToggleTableCellsMiddleRightAlignmentItem1"
        Me.ToggleTableCellsBottomRightAlignmentItem1.Id = 146
        Me.ToggleTableCellsBottomRightAlignmentItem1.Name = "ToggleTableCellsBottomRightAlignmentItem1"
        Me.FileSaveItem1.Id = 154
        Me.FileSaveItem1.Name = "FileSaveItem1"
        Me.FileSaveAsItem1.Id = 155
        Me.FileSaveAsItem1.Name = "FileSaveAsItem1"
        Me.PasteSpecialItem1.Id = 156
        Me.PasteSpecialItem1.Name = "PasteSpecialItem1"
        Me.BarButtonGroup2.Id = 147
        Me.BarButtonGroup2.ItemLinks.Add(Me.ChangeFontNameItem1, "FF")
        Me.BarButtonGroup2.ItemLinks.Add(Me.ChangeFontSizeItem1)
        Me.BarButtonGroup2.ItemLinks.Add(Me.FontSizeIncreaseItem1, "FG")
        Me.BarButtonGroup2.ItemLinks.Add(Me.FontSizeDecreaseItem1, "FK")
        Me.BarButtonGroup2.Name = "BarButtonGroup2"
        Me.BarButtonGroup2.Tag = "{97BBE334-159B-44d9-A168-0411957565E8}"
        Me.BarButtonGroup3.Id = 148
        Me.BarButtonGroup3.ItemLinks.Add(Me.ToggleFontBoldItem1)
        Me.BarButtonGroup3.ItemLinks.Add(Me.ToggleFontItalicItem1)
        Me.BarButtonGroup3.ItemLinks.Add(Me.ToggleFontUnderlineItem1)
        Me.BarButtonGroup3.ItemLinks.Add(Me.ToggleFontDoubleUnderlineItem1)
        Me.BarButtonGroup3.ItemLinks.Add(Me.ToggleFontStrikeoutItem1)
        Me.BarButtonGroup3.ItemLinks.Add(Me.ToggleFontDoubleStrikeoutItem1)
        Me.BarButtonGroup3.ItemLinks.Add(Me.ToggleFontSuperscriptItem1)
        Me.BarButtonGroup3.ItemLinks.Add(Me.ToggleFontSubscriptItem1)
        Me.BarButtonGroup3.Name = "BarButtonGroup3"
        Me.BarButtonGroup3.Tag = "{433DA7F0-03E2-4650-9DB5-66DD92D16E39}"
        Me.BarButtonGroup4.Id = 149
        Me.BarButtonGroup4.Name = "BarButtonGroup4"
        Me.BarButtonGroup4.Tag = "{DF8C5334-EDE3-47c9-A42C-FE9A9247E180}"
        Me.ChangeTextCaseItem1.Id = 157
        Me.ChangeTextCaseItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.MakeTextUpperCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.MakeTextLowerCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTextCaseItem1)})
        Me.ChangeTextCaseItem1.Name = "ChangeTextCaseItem1"
        Me.MakeTextUpperCaseItem1.Id = 158
        Me.MakeTextUpperCaseItem1.Name = "MakeTextUpperCaseItem1"
        Me.MakeTextLowerCaseItem1.Id = 159
        Me.MakeTextLowerCaseItem1.Name = "MakeTextLowerCaseItem1"
        Me.ToggleTextCaseItem1.Id = 160
        Me.ToggleTextCaseItem1.Name = "ToggleTextCaseItem1"
        Me.BarButtonGroup5.Id = 150
        Me.BarButtonGroup5.ItemLinks.Add(Me.ToggleBulletedListItem1, "U")
        Me.BarButtonGroup5.ItemLinks.Add(Me.ToggleNumberingListItem1, "N")
        Me.BarButtonGroup5.ItemLinks.Add(Me.ToggleMultiLevelListItem1, "M")
        Me.BarButtonGroup5.Name = "BarButtonGroup5"
        Me.BarButtonGroup5.Tag = "{0B3A7A43-3079-4ce0-83A8-3789F5F6DC9F}"
        Me.BarButtonGroup6.Id = 151
        Me.BarButtonGroup6.ItemLinks.Add(Me.DecreaseIndentItem1, "AO")
        Me.BarButtonGroup6.ItemLinks.Add(Me.IncreaseIndentItem1, "AI")
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleShowWhitespaceItem1)
        Me.BarButtonGroup6.Name = "BarButtonGroup6"
        Me.BarButtonGroup6.Tag = "{4747D5AB-2BEB-4ea6-9A1D-8E4FB36F1B40}"
        Me.BarButtonGroup7.Id = 152
        Me.BarButtonGroup7.ItemLinks.Add(Me.ToggleParagraphAlignmentLeftItem1, "AL")
        Me.BarButtonGroup7.ItemLinks.Add(Me.ToggleParagraphAlignmentCenterItem1, "AC")
        Me.BarButtonGroup7.ItemLinks.Add(Me.ToggleParagraphAlignmentRightItem1, "AR")
        Me.BarButtonGroup7.ItemLinks.Add(Me.ToggleParagraphAlignmentJustifyItem1, "AJ")
        Me.BarButtonGroup7.Name = "BarButtonGroup7"
        Me.BarButtonGroup7.Tag = "{8E89E775-996E-49a0-AADA-DE338E34732E}"
        Me.BarButtonGroup8.Id = 153
        Me.BarButtonGroup8.ItemLinks.Add(Me.ChangeParagraphLineSpacingItem1, "K")
        Me.BarButtonGroup8.Name = "BarButtonGroup8"
        Me.BarButtonGroup8.Tag = "{9A8DEAD8-3890-4857-A395-EC625FD02217}"
        Me.ChangeParagraphBackColorItem1.Id = 161
        Me.ChangeParagraphBackColorItem1.Name = "ChangeParagraphBackColorItem1"
        Me.InsertFloatingPictureItem1.Id = 162
        Me.InsertFloatingPictureItem1.Name = "InsertFloatingPictureItem1"
        Me.InsertTextBoxItem1.Id = 163
        Me.InsertTextBoxItem1.Name = "InsertTextBoxItem1"
        Me.ChangeSectionPaperKindItem1.Id = 164
        Me.ChangeSectionPaperKindItem1.Name = "ChangeSectionPaperKindItem1"
        Me.ChangeSectionColumnsItem1.Id = 165
    End Sub
End Class
End Namespace
