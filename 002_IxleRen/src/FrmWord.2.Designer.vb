Partial Class FrmWord
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Required method for Designer support - do not modify
    ''' the contents of this method with the code editor.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim GalleryItemGroup1 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim GalleryItemGroup2 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Me.ToggleFontDoubleStrikeoutItem1.Id = 32
        Me.ToggleFontDoubleStrikeoutItem1.Name = "ToggleFontDoubleStrikeoutItem1"
        Me.ToggleFontSuperscriptItem1.Id = 33
        Me.ToggleFontSuperscriptItem1.Name = "ToggleFontSuperscriptItem1"
        Me.ToggleFontSubscriptItem1.Id = 34
        Me.ToggleFontSubscriptItem1.Name = "ToggleFontSubscriptItem1"
        Me.BarButtonGroup3.Id = 14
        Me.BarButtonGroup3.ItemLinks.Add(Me.ChangeFontColorItem1, "FC")
        Me.BarButtonGroup3.ItemLinks.Add(Me.ChangeFontHighlightColorItem1, "I")
        Me.BarButtonGroup3.Name = "BarButtonGroup3"
        Me.BarButtonGroup3.Tag = "{DF8C5334-EDE3-47c9-A42C-FE9A9247E180}"
        Me.ChangeFontColorItem1.Id = 35
        Me.ChangeFontColorItem1.Name = "ChangeFontColorItem1"
        Me.ChangeFontHighlightColorItem1.Id = 36
        Me.ChangeFontHighlightColorItem1.Name = "ChangeFontHighlightColorItem1"
        Me.ChangeTextCaseItem1.Id = 37
        Me.ChangeTextCaseItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.MakeTextUpperCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.MakeTextLowerCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.CapitalizeEachWordCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTextCaseItem1)})
        Me.ChangeTextCaseItem1.Name = "ChangeTextCaseItem1"
        Me.MakeTextUpperCaseItem1.Id = 38
        Me.MakeTextUpperCaseItem1.Name = "MakeTextUpperCaseItem1"
        Me.MakeTextLowerCaseItem1.Id = 39
        Me.MakeTextLowerCaseItem1.Name = "MakeTextLowerCaseItem1"
        Me.CapitalizeEachWordCaseItem1.Id = 40
        Me.CapitalizeEachWordCaseItem1.Name = "CapitalizeEachWordCaseItem1"
        Me.ToggleTextCaseItem1.Id = 41
        Me.ToggleTextCaseItem1.Name = "ToggleTextCaseItem1"
        Me.ClearFormattingItem1.Id = 42
        Me.ClearFormattingItem1.Name = "ClearFormattingItem1"
        Me.BarButtonGroup4.Id = 15
        Me.BarButtonGroup4.ItemLinks.Add(Me.ToggleBulletedListItem1, "U")
        Me.BarButtonGroup4.ItemLinks.Add(Me.ToggleNumberingListItem1, "N")
        Me.BarButtonGroup4.ItemLinks.Add(Me.ToggleMultiLevelListItem1, "M")
        Me.BarButtonGroup4.ItemLinks.Add(Me.RtlToggleBulletedListItem1, "U")
        Me.BarButtonGroup4.ItemLinks.Add(Me.RtlToggleNumberingListItem1, "N")
        Me.BarButtonGroup4.ItemLinks.Add(Me.RtlToggleMultiLevelListItem1, "M")
        Me.BarButtonGroup4.Name = "BarButtonGroup4"
        Me.BarButtonGroup4.Tag = "{0B3A7A43-3079-4ce0-83A8-3789F5F6DC9F}"
        Me.ToggleBulletedListItem1.Id = 43
        Me.ToggleBulletedListItem1.Name = "ToggleBulletedListItem1"
        Me.ToggleNumberingListItem1.Id = 44
        Me.ToggleNumberingListItem1.Name = "ToggleNumberingListItem1"
        Me.ToggleMultiLevelListItem1.Id = 45
        Me.ToggleMultiLevelListItem1.Name = "ToggleMultiLevelListItem1"
        Me.RtlToggleBulletedListItem1.Id = 48
        Me.RtlToggleBulletedListItem1.Name = "RtlToggleBulletedListItem1"
        Me.RtlToggleNumberingListItem1.Id = 49
        Me.RtlToggleNumberingListItem1.Name = "RtlToggleNumberingListItem1"
        Me.RtlToggleMultiLevelListItem1.Id = 50
        Me.RtlToggleMultiLevelListItem1.Name = "RtlToggleMultiLevelListItem1"
        Me.BarButtonGroup5.Id = 16
        Me.BarButtonGroup5.ItemLinks.Add(Me.DecreaseIndentItem1, "AO")
        Me.BarButtonGroup5.ItemLinks.Add(Me.IncreaseIndentItem1, "AI")
        Me.BarButtonGroup5.ItemLinks.Add(Me.RtlDecreaseIndentItem1, "AO")
        Me.BarButtonGroup5.ItemLinks.Add(Me.RtlIncreaseIndentItem1, "AI")
        Me.BarButtonGroup5.ItemLinks.Add(Me.ToggleParagraphLeftToRightItem1)
        Me.BarButtonGroup5.ItemLinks.Add(Me.ToggleParagraphRightToLeftItem1)
        Me.BarButtonGroup5.ItemLinks.Add(Me.ToggleShowWhitespaceItem1)
        Me.BarButtonGroup5.Name = "BarButtonGroup5"
        Me.BarButtonGroup5.Tag = "{4747D5AB-2BEB-4ea6-9A1D-8E4FB36F1B40}"
        Me.DecreaseIndentItem1.Id = 46
        Me.DecreaseIndentItem1.Name = "DecreaseIndentItem1"
        Me.IncreaseIndentItem1.Id = 47
        Me.IncreaseIndentItem1.Name = "IncreaseIndentItem1"
        Me.RtlDecreaseIndentItem1.Id = 51
        Me.RtlDecreaseIndentItem1.Name = "RtlDecreaseIndentItem1"
        Me.RtlIncreaseIndentItem1.Id = 52
        Me.RtlIncreaseIndentItem1.Name = "RtlIncreaseIndentItem1"
        Me.ToggleParagraphLeftToRightItem1.Id = 53
        Me.ToggleParagraphLeftToRightItem1.Name = "ToggleParagraphLeftToRightItem1"
        Me.ToggleParagraphRightToLeftItem1.Id = 54
        Me.ToggleParagraphRightToLeftItem1.Name = "ToggleParagraphRightToLeftItem1"
        Me.ToggleShowWhitespaceItem1.Id = 66
        Me.ToggleShowWhitespaceItem1.Name = "ToggleShowWhitespaceItem1"
        Me.BarButtonGroup6.Id = 17
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentLeftItem1, "AL")
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentCenterItem1, "AC")
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentRightItem1, "AR")
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentJustifyItem1, "AJ")
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentArabicJustifyGroupItem1)
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentDistributeItem1)
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentThaiDistributeItem1)
        Me.BarButtonGroup6.Name = "BarButtonGroup6"
        Me.BarButtonGroup6.Tag = "{8E89E775-996E-49a0-AADA-DE338E34732E}"
        Me.ToggleParagraphAlignmentLeftItem1.Id = 55
        Me.ToggleParagraphAlignmentLeftItem1.Name = "ToggleParagraphAlignmentLeftItem1"
        Me.ToggleParagraphAlignmentCenterItem1.Id = 56
        Me.ToggleParagraphAlignmentCenterItem1.Name = "ToggleParagraphAlignmentCenterItem1"
        Me.ToggleParagraphAlignmentRightItem1.Id = 57
        Me.ToggleParagraphAlignmentRightItem1.Name = "ToggleParagraphAlignmentRightItem1"
        Me.ToggleParagraphAlignmentJustifyItem1.Id = 58
        Me.ToggleParagraphAlignmentJustifyItem1.Name = "ToggleParagraphAlignmentJustifyItem1"
        Me.ToggleParagraphAlignmentArabicJustifyGroupItem1.Id = 59
        Me.ToggleParagraphAlignmentArabicJustifyGroupItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.KeyTip, Me.ToggleParagraphAlignmentArabicJustifyItem1, "", False, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard, "AJ", ""), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentJustifyLowItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentJustifyMediumItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentJustifyHighItem1)})
        Me.ToggleParagraphAlignmentArabicJustifyGroupItem1.Name = "ToggleParagraphAlignmentArabicJustifyGroupItem1"
        Me.ToggleParagraphAlignmentArabicJustifyItem1.Id = 60
        Me.ToggleParagraphAlignmentArabicJustifyItem1.Name = "ToggleParagraphAlignmentArabicJustifyItem1"
        Me.ToggleParagraphAlignmentJustifyLowItem1.Id = 61
        Me.ToggleParagraphAlignmentJustifyLowItem1.Name = "ToggleParagraphAlignmentJustifyLowItem1"
        Me.ToggleParagraphAlignmentJustifyMediumItem1.Id = 62
        Me.ToggleParagraphAlignmentJustifyMediumItem1.Name = "ToggleParagraphAlignmentJustifyMediumItem1"
        Me.ToggleParagraphAlignmentJustifyHighItem1.Id = 63
        Me.ToggleParagraphAlignmentJustifyHighItem1.Name = "ToggleParagraphAlignmentJustifyHighItem1"
        Me.ToggleParagraphAlignmentDistributeItem1.Id = 64
        Me.ToggleParagraphAlignmentDistributeItem1.Name = "ToggleParagraphAlignmentDistributeItem1"
        Me.ToggleParagraphAlignmentThaiDistributeItem1.Id = 65
        Me.ToggleParagraphAlignmentThaiDistributeItem1.Name = "ToggleParagraphAlignmentThaiDistributeItem1"
        Me.BarButtonGroup7.Id = 18
        Me.BarButtonGroup7.ItemLinks.Add(Me.ChangeParagraphLineSpacingItem1, "K")
        Me.BarButtonGroup7.ItemLinks.Add(Me.ChangeParagraphBackColorItem1, "H")
        Me.BarButtonGroup7.Name = "BarButtonGroup7"
        Me.BarButtonGroup7.Tag = "{9A8DEAD8-3890-4857-A395-EC625FD02217}"
        Me.ChangeParagraphLineSpacingItem1.Id = 67
        Me.ChangeParagraphLineSpacingItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetSingleParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetSesquialteralParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetDoubleParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowLineSpacingFormItem1), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.KeyTip, Me.AddSpacingBeforeParagraphItem1, "", False, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard, "B", ""), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingBeforeParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.AddSpacingAfterParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingAfterParagraphItem1)})
        Me.ChangeParagraphLineSpacingItem1.Name = "ChangeParagraphLineSpacingItem1"
        Me.SetSingleParagraphSpacingItem1.Id = 68
        Me.SetSingleParagraphSpacingItem1.Name = "SetSingleParagraphSpacingItem1"
        Me.SetSesquialteralParagraphSpacingItem1.Id = 69
        Me.SetSesquialteralParagraphSpacingItem1.Name = "SetSesquialteralParagraphSpacingItem1"
        Me.SetDoubleParagraphSpacingItem1.Id = 70
        Me.SetDoubleParagraphSpacingItem1.Name = "SetDoubleParagraphSpacingItem1"
        Me.ShowLineSpacingFormItem1.Id = 71
        Me.ShowLineSpacingFormItem1.Name = "ShowLineSpacingFormItem1"
        Me.AddSpacingBeforeParagraphItem1.Id = 72
        Me.AddSpacingBeforeParagraphItem1.Name = "AddSpacingBeforeParagraphItem1"
        Me.RemoveSpacingBeforeParagraphItem1.Id = 73
        Me.RemoveSpacingBeforeParagraphItem1.Name = "RemoveSpacingBeforeParagraphItem1"
        Me.AddSpacingAfterParagraphItem1.Id = 74
        Me.AddSpacingAfterParagraphItem1.Name = "AddSpacingAfterParagraphItem1"
        Me.RemoveSpacingAfterParagraphItem1.Id = 75
        Me.RemoveSpacingAfterParagraphItem1.Name = "RemoveSpacingAfterParagraphItem1"
        Me.ChangeParagraphBackColorItem1.Id = 76
        Me.ChangeParagraphBackColorItem1.Name = "ChangeParagraphBackColorItem1"
        Me.GalleryChangeStyleItem1.Gallery.ColumnCount = 10
        Me.GalleryChangeStyleItem1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup1})
        Me.GalleryChangeStyleItem1.Gallery.ImageSize = New System.Drawing.Size(58, 38)
        Me.GalleryChangeStyleItem1.Id = 77
        Me.GalleryChangeStyleItem1.Name = "GalleryChangeStyleItem1"
        Me.FindItem1.Id = 78
        Me.FindItem1.Name = "FindItem1"
        Me.ReplaceItem1.Id = 79
        Me.ReplaceItem1.Name = "ReplaceItem1"
        Me.InsertPageBreakItem21.Id = 80
        Me.InsertPageBreakItem21.Name = "InsertPageBreakItem21"
        Me.InsertTableItem1.Id = 81
        Me.InsertTableItem1.Name = "InsertTableItem1"
        Me.InsertFloatingPictureItem1.Id = 82
        Me.InsertFloatingPictureItem1.Name = "InsertFloatingPictureItem1"
        Me.InsertBookmarkItem1.Id = 83
        Me.InsertBookmarkItem1.Name = "InsertBookmarkItem1"
        Me.InsertHyperlinkItem1.Id = 84
        Me.InsertHyperlinkItem1.Name = "InsertHyperlinkItem1"
        Me.EditPageHeaderItem1.Id = 85
        Me.EditPageHeaderItem1.Name = "EditPageHeaderItem1"
        Me.EditPageFooterItem1.Id = 86
        Me.EditPageFooterItem1.Name = "EditPageFooterItem1"
        Me.InsertPageNumberItem1.Id = 87
        Me.InsertPageNumberItem1.Name = "InsertPageNumberItem1"
        Me.InsertPageCountItem1.Id = 88
        Me.InsertPageCountItem1.Name = "InsertPageCountItem1"
        Me.InsertTextBoxItem1.Id = 89
        Me.InsertTextBoxItem1.Name = "InsertTextBoxItem1"
        Me.InsertSymbolItem1.Id = 90
        Me.InsertSymbolItem1.Name = "InsertSymbolItem1"
        Me.ChangeSectionPageMarginsItem1.Id = 91
        Me.ChangeSectionPageMarginsItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetNormalSectionPageMarginsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetNarrowSectionPageMarginsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetModerateSectionPageMarginsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetWideSectionPageMarginsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowPageMarginsSetupFormItem1, True)})
        Me.ChangeSectionPageMarginsItem1.Name = "ChangeSectionPageMarginsItem1"
        Me.SetNormalSectionPageMarginsItem1.Id = 92
        Me.SetNormalSectionPageMarginsItem1.Name = "SetNormalSectionPageMarginsItem1"
        Me.SetNarrowSectionPageMarginsItem1.Id = 93
        Me.SetNarrowSectionPageMarginsItem1.Name = "SetNarrowSectionPageMarginsItem1"
        Me.SetModerateSectionPageMarginsItem1.Id = 94
        Me.SetModerateSectionPageMarginsItem1.Name = "SetModerateSectionPageMarginsItem1"
        Me.SetWideSectionPageMarginsItem1.Id = 95
        Me.SetWideSectionPageMarginsItem1.Name = "SetWideSectionPageMarginsItem1"
        Me.ShowPageMarginsSetupFormItem1.Id = 96
        Me.ShowPageMarginsSetupFormItem1.Name = "ShowPageMarginsSetupFormItem1"
        Me.ChangeSectionPageOrientationItem1.Id = 97
        Me.ChangeSectionPageOrientationItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetPortraitPageOrientationItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetLandscapePageOrientationItem1)})
        Me.ChangeSectionPageOrientationItem1.Name = "ChangeSectionPageOrientationItem1"
        Me.SetPortraitPageOrientationItem1.Id = 98
        Me.SetPortraitPageOrientationItem1.Name = "SetPortraitPageOrientationItem1"
        Me.SetLandscapePageOrientationItem1.Id = 99
        Me.SetLandscapePageOrientationItem1.Name = "SetLandscapePageOrientationItem1"
        Me.ChangeSectionPaperKindItem1.Id = 100
        Me.ChangeSectionPaperKindItem1.Name = "ChangeSectionPaperKindItem1"
        Me.ChangeSectionColumnsItem1.Id = 101
        Me.ChangeSectionColumnsItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetSectionOneColumnItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetSectionTwoColumnsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetSectionThreeColumnsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowColumnsSetupFormItem1, True)})
        Me.ChangeSectionColumnsItem1.Name = "ChangeSectionColumnsItem1"
        Me.SetSectionOneColumnItem1.Id = 102
        Me.SetSectionOneColumnItem1.Name = "SetSectionOneColumnItem1"
        Me.SetSectionTwoColumnsItem1.Id = 103
        Me.SetSectionTwoColumnsItem1.Name = "SetSectionTwoColumnsItem1"
        Me.SetSectionThreeColumnsItem1.Id = 104
        Me.SetSectionThreeColumnsItem1.Name = "SetSectionThreeColumnsItem1"
        Me.ShowColumnsSetupFormItem1.Id = 105
        Me.ShowColumnsSetupFormItem1.Name = "ShowColumnsSetupFormItem1"
        Me.InsertBreakItem1.Id = 106
        Me.InsertBreakItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.KeyTip, Me.InsertPageBreakItem1, "", False, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard, "B", ""), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertColumnBreakItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertSectionBreakNextPageItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertSectionBreakContinuousItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertSectionBreakEvenPageItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertSectionBreakOddPageItem1)})
        Me.InsertBreakItem1.Name = "InsertBreakItem1"
        Me.InsertPageBreakItem1.Id = 107
        Me.InsertPageBreakItem1.Name = "InsertPageBreakItem1"
        Me.InsertColumnBreakItem1.Id = 108
        Me.InsertColumnBreakItem1.Name = "InsertColumnBreakItem1"
        Me.InsertSectionBreakNextPageItem1.Id = 109
        Me.InsertSectionBreakNextPageItem1.Name = "InsertSectionBreakNextPageItem1"
        Me.InsertSectionBreakContinuousItem1.Id = 110
        Me.InsertSectionBreakContinuousItem1.Name = "InsertSectionBreakContinuousItem1"
        Me.InsertSectionBreakEvenPageItem1.Id = 111
        Me.InsertSectionBreakEvenPageItem1.Name = "InsertSectionBreakEvenPageItem1"
        Me.InsertSectionBreakOddPageItem1.Id = 112
        Me.InsertSectionBreakOddPageItem1.Name = "InsertSectionBreakOddPageItem1"
        Me.ChangeSectionLineNumberingItem1.Id = 113
        Me.ChangeSectionLineNumberingItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetSectionLineNumberingNoneItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetSectionLineNumberingContinuousItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetSectionLineNumberingRestartNewPageItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetSectionLineNumberingRestartNewSectionItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphSuppressLineNumbersItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowLineNumberingFormItem1, True)})
        Me.ChangeSectionLineNumberingItem1.Name = "ChangeSectionLineNumberingItem1"
        Me.SetSectionLineNumberingNoneItem1.Id = 114
        Me.SetSectionLineNumberingNoneItem1.Name = "SetSectionLineNumberingNoneItem1"
        Me.SetSectionLineNumberingContinuousItem1.Id = 115
        Me.SetSectionLineNumberingContinuousItem1.Name = "SetSectionLineNumberingContinuousItem1"
        Me.SetSectionLineNumberingRestartNewPageItem1.Id = 116
        Me.SetSectionLineNumberingRestartNewPageItem1.Name = "SetSectionLineNumberingRestartNewPageItem1"
        Me.SetSectionLineNumberingRestartNewSectionItem1.Id = 117
        Me.SetSectionLineNumberingRestartNewSectionItem1.Name = "SetSectionLineNumberingRestartNewSectionItem1"
        Me.ToggleParagraphSuppressLineNumbersItem1.Id = 118
        Me.ToggleParagraphSuppressLineNumbersItem1.Name = "ToggleParagraphSuppressLineNumbersItem1"
        Me.ShowLineNumberingFormItem1.Id = 119
        Me.ShowLineNumberingFormItem1.Name = "ShowLineNumberingFormItem1"
        Me.ChangeHyphenationOptionsItem1.Id = 120
        Me.ChangeHyphenationOptionsItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetHyphenateDocumentNoneItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetHyphenateDocumentAutomaticItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowHyphenationOptionsFormItem1)})
        Me.ChangeHyphenationOptionsItem1.Name = "ChangeHyphenationOptionsItem1"
        Me.SetHyphenateDocumentNoneItem1.Id = 121
        Me.SetHyphenateDocumentNoneItem1.Name = "SetHyphenateDocumentNoneItem1"
        Me.SetHyphenateDocumentAutomaticItem1.Id = 122
        Me.SetHyphenateDocumentAutomaticItem1.Name = "SetHyphenateDocumentAutomaticItem1"
        Me.ShowHyphenationOptionsFormItem1.Id = 123
        Me.ShowHyphenationOptionsFormItem1.Name = "ShowHyphenationOptionsFormItem1"
        Me.ChangePageColorItem1.Id = 124
        Me.ChangePageColorItem1.Name = "ChangePageColorItem1"
        Me.InsertTableOfContentsItem1.Id = 125
        Me.InsertTableOfContentsItem1.Name = "InsertTableOfContentsItem1"
        Me.UpdateTableOfContentsItem1.Id = 126
        Me.UpdateTableOfContentsItem1.Name = "UpdateTableOfContentsItem1"
        Me.AddParagraphsToTableOfContentItem1.Id = 127
        Me.AddParagraphsToTableOfContentItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetParagraphHeadingLevelItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetParagraphHeadingLevelItem2), New DevExpress.XtraBars.LinkPersistInfo(Me.SetParagraphHeadingLevelItem3), New DevExpress.XtraBars.LinkPersistInfo(Me.SetParagraphHeadingLevelItem4), New DevExpress.XtraBars.LinkPersistInfo(Me.SetParagraphHeadingLevelItem5), New DevExpress.XtraBars.LinkPersistInfo(Me.SetParagraphHeadingLevelItem6), New DevExpress.XtraBars.LinkPersistInfo(Me.SetParagraphHeadingLevelItem7), New DevExpress.XtraBars.LinkPersistInfo(Me.SetParagraphHeadingLevelItem8), New DevExpress.XtraBars.LinkPersistInfo(Me.SetParagraphHeadingLevelItem9), New DevExpress.XtraBars.LinkPersistInfo(Me.SetParagraphHeadingLevelItem10)})
        Me.AddParagraphsToTableOfContentItem1.Name = "AddParagraphsToTableOfContentItem1"
        Me.SetParagraphHeadingLevelItem1.Id = 128
        Me.SetParagraphHeadingLevelItem1.Name = "SetParagraphHeadingLevelItem1"
        Me.SetParagraphHeadingLevelItem1.OutlineLevel = 0
        Me.SetParagraphHeadingLevelItem2.Id = 129
        Me.SetParagraphHeadingLevelItem2.Name = "SetParagraphHeadingLevelItem2"
        Me.SetParagraphHeadingLevelItem2.OutlineLevel = 1
        Me.SetParagraphHeadingLevelItem3.Id = 130
        Me.SetParagraphHeadingLevelItem3.Name = "SetParagraphHeadingLevelItem3"
        Me.SetParagraphHeadingLevelItem3.OutlineLevel = 2
        Me.SetParagraphHeadingLevelItem4.Id = 131
        Me.SetParagraphHeadingLevelItem4.Name = "SetParagraphHeadingLevelItem4"
        Me.SetParagraphHeadingLevelItem4.OutlineLevel = 3
        Me.SetParagraphHeadingLevelItem5.Id = 132
        Me.SetParagraphHeadingLevelItem5.Name = "SetParagraphHeadingLevelItem5"
        Me.SetParagraphHeadingLevelItem5.OutlineLevel = 4
        Me.SetParagraphHeadingLevelItem6.Id = 133
        Me.SetParagraphHeadingLevelItem6.Name = "SetParagraphHeadingLevelItem6"
        Me.SetParagraphHeadingLevelItem6.OutlineLevel = 5
        Me.SetParagraphHeadingLevelItem7.Id = 134
        Me.SetParagraphHeadingLevelItem7.Name = "SetParagraphHeadingLevelItem7"
        Me.SetParagraphHeadingLevelItem7.OutlineLevel = 6
        Me.SetParagraphHeadingLevelItem8.Id = 135
        Me.SetParagraphHeadingLevelItem8.Name = "SetParagraphHeadingLevelItem8"
        Me.SetParagraphHeadingLevelItem8.OutlineLevel = 7
        Me.SetParagraphHeadingLevelItem9.Id = 136
        Me.SetParagraphHeadingLevelItem9.Name = "SetParagraphHeadingLevelItem9"
        Me.SetParagraphHeadingLevelItem9.OutlineLevel = 8
        Me.SetParagraphHeadingLevelItem10.Id = 137
        Me.SetParagraphHeadingLevelItem10.Name = "SetParagraphHeadingLevelItem10"
        Me.SetParagraphHeadingLevelItem10.OutlineLevel = 9
        Me.InsertCaptionPlaceholderItem1.Id = 138
        Me.InsertCaptionPlaceholderItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.InsertFiguresCaptionItems1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertTablesCaptionItems1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertEquationsCaptionItems1)})
        Me.InsertCaptionPlaceholderItem1.Name = "InsertCaptionPlaceholderItem1"
        Me.InsertFiguresCaptionItems1.Id = 139
        Me.InsertFiguresCaptionItems1.Name = "InsertFiguresCaptionItems1"
        Me.InsertTablesCaptionItems1.Id = 140
        Me.InsertTablesCaptionItems1.Name = "InsertTablesCaptionItems1"
        Me.InsertEquationsCaptionItems1.Id = 141
        Me.InsertEquationsCaptionItems1.Name = "InsertEquationsCaptionItems1"
        Me.InsertTableOfFiguresPlaceholderItem1.Id = 142
        Me.InsertTableOfFiguresPlaceholderItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.InsertTableOfFiguresItems1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertTableOfTablesItems1), New DevExpress.XtraBars.LinkPersistInfo(Me.InsertTableOfEquationsItems1)})
        Me.InsertTableOfFiguresPlaceholderItem1.Name = "InsertTableOfFiguresPlaceholderItem1"
        Me.InsertTableOfFiguresItems1.Id = 143
        Me.InsertTableOfFiguresItems1.Name = "InsertTableOfFiguresItems1"
        Me.InsertTableOfTablesItems1.Id = 144
        Me.InsertTableOfTablesItems1.Name = "InsertTableOfTablesItems1"
        Me.InsertTableOfEquationsItems1.Id = 145
        Me.InsertTableOfEquationsItems1.Name = "InsertTableOfEquationsItems1"
        Me.UpdateTableOfFiguresItem1.Id = 146
        Me.UpdateTableOfFiguresItem1.Name = "UpdateTableOfFiguresItem1"
        Me.InsertMergeFieldItem1.Id = 147
        Me.InsertMergeFieldItem1.Name = "InsertMergeFieldItem1"
        Me.ShowAllFieldCodesItem1.Id = 148
        Me.ShowAllFieldCodesItem1.Name = "ShowAllFieldCodesItem1"
        Me.ShowAllFieldResultsItem1.Id = 149
        Me.ShowAllFieldResultsItem1.Name = "ShowAllFieldResultsItem1"
        Me.ToggleViewMergedDataItem1.Id = 150
        Me.ToggleViewMergedDataItem1.Name = "ToggleViewMergedDataItem1"
        Me.CheckSpellingItem1.Id = 151
        Me.CheckSpellingItem1.Name = "CheckSpellingItem1"
        Me.ChangeLanguageItem1.Id = 152
        Me.ChangeLanguageItem1.Name = "ChangeLanguageItem1"
        Me.ProtectDocumentItem1.Id = 153
        Me.ProtectDocumentItem1.Name = "ProtectDocumentItem1"
        Me.ChangeRangeEditingPermissionsItem1.Id = 154
        Me.ChangeRangeEditingPermissionsItem1.Name = "ChangeRangeEditingPermissionsItem1"
        Me.UnprotectDocumentItem1.Id = 155
        Me.UnprotectDocumentItem1.Name = "UnprotectDocumentItem1"
        Me.NewCommentItem1.Id = 156
        Me.NewCommentItem1.Name = "NewCommentItem1"
        Me.DeleteCommentsItem1.Id = 157
        Me.DeleteCommentsItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteOneCommentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteAllCommentsShownItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteAllCommentsItem1)})
        Me.DeleteCommentsItem1.Name = "DeleteCommentsItem1"
        Me.DeleteOneCommentItem1.Id = 158
        Me.DeleteOneCommentItem1.Name = "DeleteOneCommentItem1"
        Me.DeleteAllCommentsShownItem1.Id = 159
        Me.DeleteAllCommentsShownItem1.Name = "DeleteAllCommentsShownItem1"
        Me.DeleteAllCommentsItem1.Id = 160
        Me.DeleteAllCommentsItem1.Name = "DeleteAllCommentsItem1"
        Me.PreviousCommentItem1.Id = 161
        Me.PreviousCommentItem1.Name = "PreviousCommentItem1"
        Me.NextCommentItem1.Id = 162
        Me.NextCommentItem1.Name = "NextCommentItem1"
        ToolTipTitleItem1.Text = "Änderungen nachverfolgen"
        ToolTipItem1.Text = "Am Dokument vorgenommene Änderungen nachverfolgen."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.ToggleTrackChangesBarItem1.DropDownSuperTip = SuperToolTip1
        Me.ToggleTrackChangesBarItem1.Id = 163
        Me.ToggleTrackChangesBarItem1.Name = "ToggleTrackChangesBarItem1"
        Me.ChangeDisplayForReviewModeItem1.Edit = Me.DisplayForReviewModeComboBox1
        Me.ChangeDisplayForReviewModeItem1.Id = 164
        Me.ChangeDisplayForReviewModeItem1.Name = "ChangeDisplayForReviewModeItem1"
        Me.DisplayForReviewModeComboBox1.AutoHeight = False
        Me.DisplayForReviewModeComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DisplayForReviewModeComboBox1.Name = "DisplayForReviewModeComboBox1"
        Me.DisplayForReviewModeComboBox1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.ShowMarkupSubItem1.ActAsDropDown = True
        ToolTipTitleItem2.Text = "Markup anzeigen"
        ToolTipItem2.Text = "Die Markuptypen auswählen, die in Ihrem Dokument angezeigt werden."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.ShowMarkupSubItem1.DropDownSuperTip = SuperToolTip2
        Me.ShowMarkupSubItem1.Id = 165
        Me.ShowMarkupSubItem1.Name = "ShowMarkupSubItem1"
        Me.ShowMarkupSubItem1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithText
        Me.ReviewingPaneItem1.Id = 166
        Me.ReviewingPaneItem1.Name = "ReviewingPaneItem1"
        ToolTipTitleItem3.Text = "Annehmen"
        ToolTipItem3.Text = "Klicken Sie, um weitere Optionen anzuzeigen, z.B. das gleichzeitige Annehmen alle" & "r Änderungen."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.AcceptAndMoveToNextSubItem1.DropDownSuperTip = SuperToolTip3
        Me.AcceptAndMoveToNextSubItem1.Id = 167
        Me.AcceptAndMoveToNextSubItem1.Name = "AcceptAndMoveToNextSubItem1"
        ToolTipTitleItem4.Text = "Ablehnen"
        ToolTipItem4.Text = "Klicken Sie, um weitere Optionen anzuzeigen, z.B. das gleichzeitige Ablehnen alle" & "r Änderungen."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.RejectAndMoveToNextSubItem1.DropDownSuperTip = SuperToolTip4
        Me.RejectAndMoveToNextSubItem1.Id = 168
        Me.RejectAndMoveToNextSubItem1.Name = "RejectAndMoveToNextSubItem1"
        Me.PreviousChangeItem1.Id = 169
        Me.PreviousChangeItem1.Name = "PreviousChangeItem1"
        Me.NextChangeItem1.Id = 170
        Me.NextChangeItem1.Name = "NextChangeItem1"
        Me.SwitchToSimpleViewItem1.Id = 171
        Me.SwitchToSimpleViewItem1.Name = "SwitchToSimpleViewItem1"
        Me.SwitchToDraftViewItem1.Id = 172
        Me.SwitchToDraftViewItem1.Name = "SwitchToDraftViewItem1"
        Me.SwitchToPrintLayoutViewItem1.Id = 173
        Me.SwitchToPrintLayoutViewItem1.Name = "SwitchToPrintLayoutViewItem1"
        Me.ToggleShowHorizontalRulerItem1.Id = 174
        Me.ToggleShowHorizontalRulerItem1.Name = "ToggleShowHorizontalRulerItem1"
        Me.ToggleShowVerticalRulerItem1.Id = 175
        Me.ToggleShowVerticalRulerItem1.Name = "ToggleShowVerticalRulerItem1"
        Me.ZoomOutItem1.Id = 176
        Me.ZoomOutItem1.Name = "ZoomOutItem1"
        Me.ZoomInItem1.Id = 177
        Me.ZoomInItem1.Name = "ZoomInItem1"
        Me.GoToPageHeaderItem1.Id = 178
        Me.GoToPageHeaderItem1.Name = "GoToPageHeaderItem1"
        Me.GoToPageFooterItem1.Id = 179
        Me.GoToPageFooterItem1.Name = "GoToPageFooterItem1"
        Me.GoToNextHeaderFooterItem1.Id = 180
        Me.GoToNextHeaderFooterItem1.Name = "GoToNextHeaderFooterItem1"
        Me.GoToPreviousHeaderFooterItem1.Id = 181
        Me.GoToPreviousHeaderFooterItem1.Name = "GoToPreviousHeaderFooterItem1"
        Me.ToggleLinkToPreviousItem1.Id = 182
        Me.ToggleLinkToPreviousItem1.Name = "ToggleLinkToPreviousItem1"
        Me.ToggleDifferentFirstPageItem1.Id = 183
        Me.ToggleDifferentFirstPageItem1.Name = "ToggleDifferentFirstPageItem1"
        Me.ToggleDifferentOddAndEvenPagesItem1.Id = 184
        Me.ToggleDifferentOddAndEvenPagesItem1.Name = "ToggleDifferentOddAndEvenPagesItem1"
        Me.ClosePageHeaderFooterItem1.Id = 185
        Me.ClosePageHeaderFooterItem1.Name = "ClosePageHeaderFooterItem1"
        Me.ToggleFirstRowItem1.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.ToggleFirstRowItem1.Id = 186
        Me.ToggleFirstRowItem1.Name = "ToggleFirstRowItem1"
        Me.ToggleLastRowItem1.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.ToggleLastRowItem1.Id = 187
        Me.ToggleLastRowItem1.Name = "ToggleLastRowItem1"
        Me.ToggleBandedRowsItem1.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.ToggleBandedRowsItem1.Id = 188
        Me.ToggleBandedRowsItem1.Name = "ToggleBandedRowsItem1"
        Me.ToggleFirstColumnItem1.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.ToggleFirstColumnItem1.Id = 189
        Me.ToggleFirstColumnItem1.Name = "ToggleFirstColumnItem1"
        Me.ToggleLastColumnItem1.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.ToggleLastColumnItem1.Id = 190
        Me.ToggleLastColumnItem1.Name = "ToggleLastColumnItem1"
        Me.ToggleBandedColumnsItem1.CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        Me.ToggleBandedColumnsItem1.Id = 191
        Me.ToggleBandedColumnsItem1.Name = "ToggleBandedColumnsItem1"
        Me.GalleryChangeTableStyleItem1.CurrentItem = Nothing
        Me.GalleryChangeTableStyleItem1.DeleteItemLink = Nothing
        Me.GalleryChangeTableStyleItem1.Gallery.ColumnCount = 3
        Me.GalleryChangeTableStyleItem1.Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {GalleryItemGroup2})
        Me.GalleryChangeTableStyleItem1.Gallery.ImageSize = New System.Drawing.Size(58, 38)
        Me.GalleryChangeTableStyleItem1.Id = 192
        Me.GalleryChangeTableStyleItem1.ModifyItemLink = Nothing
        Me.GalleryChangeTableStyleItem1.Name = "GalleryChangeTableStyleItem1"
        Me.GalleryChangeTableStyleItem1.NewItemLink = Nothing
        Me.GalleryChangeTableStyleItem1.PopupGallery = Nothing
        Me.ChangeTableBorderLineStyleItem1.Edit = Me.RepositoryItemBorderLineStyle1
        Me.ChangeTableBorderLineStyleItem1.EditWidth = 130
        Me.ChangeTableBorderLineStyleItem1.Id = 193
        Me.ChangeTableBorderLineStyleItem1.Name = "ChangeTableBorderLineStyleItem1"
        Me.RepositoryItemBorderLineStyle1.AutoHeight = False
        Me.RepositoryItemBorderLineStyle1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemBorderLineStyle1.Control = Me.RichEditControl1
        Me.RepositoryItemBorderLineStyle1.Name = "RepositoryItemBorderLineStyle1"
        Me.ChangeTableBorderLineWeightItem1.Edit = Me.RepositoryItemBorderLineWeight1
        Me.ChangeTableBorderLineWeightItem1.EditValue = 20
        Me.ChangeTableBorderLineWeightItem1.EditWidth = 130
        Me.ChangeTableBorderLineWeightItem1.Id = 194
        Me.ChangeTableBorderLineWeightItem1.Name = "ChangeTableBorderLineWeightItem1"
        Me.RepositoryItemBorderLineWeight1.AutoHeight = False
        Me.RepositoryItemBorderLineWeight1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemBorderLineWeight1.Control = Me.RichEditControl1
        Me.RepositoryItemBorderLineWeight1.Name = "RepositoryItemBorderLineWeight1"
        Me.ChangeTableBorderColorItem1.Id = 195
        Me.ChangeTableBorderColorItem1.Name = "ChangeTableBorderColorItem1"
        Me.ChangeTableBordersItem1.Id = 196
    End Sub
End Class
