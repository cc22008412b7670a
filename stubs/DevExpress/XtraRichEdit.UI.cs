// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.UI,
// only the types and members that the program uses.
namespace DevExpress.XtraRichEdit.UI
{
    public class AcceptAndMoveToNextSubItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class AddParagraphsToTableOfContentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class AddSpacingAfterParagraphItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class AddSpacingBeforeParagraphItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class CapitalizeEachWordCaseItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class CaptionsRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class ChangeDisplayForReviewModeItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeFloatingObjectAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeFloatingObjectFillColorItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeFloatingObjectOutlineColorItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeFloatingObjectOutlineWeightItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeFloatingObjectTextWrapTypeItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeFontColorItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeFontHighlightColorItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeFontNameItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeFontSizeItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeHyphenationOptionsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeLanguageItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangePageColorItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeParagraphBackColorItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeParagraphLineSpacingItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeRangeEditingPermissionsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeSectionColumnsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeSectionLineNumberingItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeSectionPageMarginsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeSectionPageOrientationItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeSectionPaperKindItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeTableBorderColorItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeTableBorderLineStyleItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeTableBorderLineWeightItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeTableBordersItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeTableCellsShadingItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ChangeTextCaseItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class CheckSpellingItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ClearFormattingItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ClipboardRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class ClosePageHeaderFooterItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class CommonRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class CopyItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class CutItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class DecreaseIndentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class DeleteAllCommentsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class DeleteAllCommentsShownItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class DeleteCommentsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class DeleteOneCommentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class DeleteTableColumnsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class DeleteTableElementsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class DeleteTableItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class DeleteTableRowsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class DisplayForReviewModeComboBox : global::DevExpress.XtraEditors.Repository.RepositoryItem
    {
    }
    public class DocumentChangesRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class DocumentCommentRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class DocumentProofingRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class DocumentProtectionRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class DocumentTrackingRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class DocumentViewsRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class EditPageFooterItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class EditPageHeaderItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class EditingRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class EncryptDocumentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class FileNewItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class FileOpenItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class FileRibbonPage : global::DevExpress.XtraBars.Ribbon.RibbonPage
    {
    }
    public class FileSaveAsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class FileSaveItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class FindItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class FloatingObjectBringForwardItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class FloatingObjectBringForwardSubItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class FloatingObjectBringInFrontOfTextItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class FloatingObjectBringToFrontItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class FloatingObjectSendBackwardItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class FloatingObjectSendBackwardSubItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class FloatingObjectSendBehindTextItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class FloatingObjectSendToBackItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class FloatingPictureToolsArrangePageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class FloatingPictureToolsFormatPage : global::DevExpress.XtraBars.Ribbon.RibbonPage
    {
    }
    public class FloatingPictureToolsRibbonPageCategory : global::DevExpress.XtraBars.Ribbon.RibbonPageCategory
    {
    }
    public class FloatingPictureToolsShapeStylesPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class FontRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class FontSizeDecreaseItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class FontSizeIncreaseItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class GalleryChangeStyleItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class GalleryChangeTableStyleItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class GoToNextHeaderFooterItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class GoToPageFooterItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class GoToPageHeaderItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class GoToPreviousHeaderFooterItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class HeaderFooterRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class HeaderFooterToolsDesignCloseRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class HeaderFooterToolsDesignNavigationRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class HeaderFooterToolsDesignOptionsRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class HeaderFooterToolsDesignRibbonPage : global::DevExpress.XtraBars.Ribbon.RibbonPage
    {
    }
    public class HeaderFooterToolsRibbonPageCategory : global::DevExpress.XtraBars.Ribbon.RibbonPageCategory
    {
    }
    public class HomeRibbonPage : global::DevExpress.XtraBars.Ribbon.RibbonPage
    {
    }
    public class IllustrationsRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class IncreaseIndentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InfoRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class InsertBookmarkItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertBreakItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertCaptionPlaceholderItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertColumnBreakItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertEquationsCaptionItems : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertFiguresCaptionItems : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertFloatingPictureItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertHyperlinkItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertMergeFieldItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertPageBreakItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertPageBreakItem2 : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertPageCountItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertPageNumberItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertRibbonPage : global::DevExpress.XtraBars.Ribbon.RibbonPage
    {
    }
    public class InsertSectionBreakContinuousItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertSectionBreakEvenPageItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertSectionBreakNextPageItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertSectionBreakOddPageItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertSymbolItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertTableColumnToLeftItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertTableColumnToRightItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertTableItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertTableOfContentsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertTableOfEquationsItems : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertTableOfFiguresItems : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertTableOfFiguresPlaceholderItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertTableOfTablesItems : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertTableRowAboveItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertTableRowBelowItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertTablesCaptionItems : global::DevExpress.XtraBars.BarItem
    {
    }
    public class InsertTextBoxItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class LinksRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class MailMergeRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class MailingsRibbonPage : global::DevExpress.XtraBars.Ribbon.RibbonPage
    {
    }
    public class MakeTextLowerCaseItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class MakeTextUpperCaseItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class MergeTableCellsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class NewCommentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class NextChangeItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class NextCommentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class PageBackgroundRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class PageLayoutRibbonPage : global::DevExpress.XtraBars.Ribbon.RibbonPage
    {
    }
    public class PageSetupRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class PagesRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class ParagraphRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class PasteItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class PasteSpecialItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class PreviousChangeItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class PreviousCommentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class PrintItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class PrintPreviewItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ProtectDocumentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class QuickPrintItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class RedoItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ReferencesRibbonPage : global::DevExpress.XtraBars.Ribbon.RibbonPage
    {
    }
    public class RejectAndMoveToNextSubItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class RemoveSpacingAfterParagraphItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class RemoveSpacingBeforeParagraphItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ReplaceItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ResetTableCellsAllBordersItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ReviewRibbonPage : global::DevExpress.XtraBars.Ribbon.RibbonPage
    {
    }
    public class ReviewingPaneItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class RichEditBarController : DevExpress.XtraBars.Commands.ControlCommandBarControllerBase<global::DevExpress.XtraRichEdit.RichEditControl, global::DevExpress.XtraRichEdit.Commands.RichEditCommandId>
    {
        public RichEditBarController(System.ComponentModel.IContainer p0) { }
        public RichEditBarController() { }
    }
    public class RichEditRibbonPageCategoryBase
    {
        private global::DevExpress.XtraRichEdit.RichEditControl _Control;
        public global::DevExpress.XtraRichEdit.RichEditControl Control { get { return _Control ?? (_Control = new global::DevExpress.XtraRichEdit.RichEditControl()); } set { _Control = value; } }
        public object ResumeLayout(bool p0) { return default(object); }
        public object SuspendLayout() { return default(object); }
    }
    public class RtlDecreaseIndentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class RtlIncreaseIndentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class RtlToggleBulletedListItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class RtlToggleMultiLevelListItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class RtlToggleNumberingListItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SelectTableCellItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SelectTableColumnItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SelectTableElementsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SelectTableItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SelectTableRowItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetDoubleParagraphSpacingItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetFloatingObjectBehindTextWrapTypeItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetFloatingObjectBottomCenterAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetFloatingObjectBottomLeftAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetFloatingObjectBottomRightAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetFloatingObjectInFrontOfTextWrapTypeItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetFloatingObjectInlineTextWrapTypeItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetFloatingObjectMiddleCenterAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetFloatingObjectMiddleLeftAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetFloatingObjectMiddleRightAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetFloatingObjectSquareTextWrapTypeItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetFloatingObjectThroughTextWrapTypeItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetFloatingObjectTightTextWrapTypeItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetFloatingObjectTopAndBottomTextWrapTypeItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetFloatingObjectTopCenterAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetFloatingObjectTopLeftAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetFloatingObjectTopRightAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetHyphenateDocumentAutomaticItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetHyphenateDocumentNoneItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetLandscapePageOrientationItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetModerateSectionPageMarginsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetNarrowSectionPageMarginsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetNormalSectionPageMarginsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetParagraphHeadingLevelItem : global::DevExpress.XtraBars.BarItem
    {
        public int OutlineLevel { get; set; }
    }
    public class SetPortraitPageOrientationItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetSectionLineNumberingContinuousItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetSectionLineNumberingNoneItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetSectionLineNumberingRestartNewPageItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetSectionLineNumberingRestartNewSectionItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetSectionOneColumnItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetSectionThreeColumnsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetSectionTwoColumnsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetSesquialteralParagraphSpacingItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetSingleParagraphSpacingItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SetWideSectionPageMarginsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ShowAllFieldCodesItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ShowAllFieldResultsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ShowColumnsSetupFormItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ShowDeleteTableCellsFormItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ShowDocumentPropertiesFormItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ShowHyphenationOptionsFormItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ShowLineNumberingFormItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ShowLineSpacingFormItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ShowMarkupSubItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ShowPageMarginsSetupFormItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ShowRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class ShowSplitTableCellsForm : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ShowTableOptionsFormItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ShowTablePropertiesFormItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SplitTableItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class StylesRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class SwitchToDraftViewItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SwitchToPrintLayoutViewItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SwitchToSimpleViewItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class SymbolsRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class TableAlignmentRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class TableCellSizeRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class TableDesignRibbonPage : global::DevExpress.XtraBars.Ribbon.RibbonPage
    {
    }
    public class TableDrawBordersRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class TableLayoutRibbonPage : global::DevExpress.XtraBars.Ribbon.RibbonPage
    {
    }
    public class TableMergeRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class TableOfContentsRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class TableRowsAndColumnsRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class TableStyleOptionsRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class TableStylesRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class TableTableRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class TableToolsRibbonPageCategory : global::DevExpress.XtraBars.Ribbon.RibbonPageCategory
    {
    }
    public class TablesRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class TextRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
    public class ToggleBandedColumnsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleBandedRowsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleBulletedListItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleDifferentFirstPageItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleDifferentOddAndEvenPagesItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleFirstColumnItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleFirstRowItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleFontBoldItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleFontDoubleStrikeoutItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleFontDoubleUnderlineItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleFontItalicItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleFontStrikeoutItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleFontSubscriptItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleFontSuperscriptItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleFontUnderlineItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleLastColumnItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleLastRowItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleLinkToPreviousItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleMultiLevelListItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleNumberingListItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleParagraphAlignmentArabicJustifyGroupItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleParagraphAlignmentArabicJustifyItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleParagraphAlignmentCenterItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleParagraphAlignmentDistributeItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleParagraphAlignmentJustifyHighItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleParagraphAlignmentJustifyItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleParagraphAlignmentJustifyLowItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleParagraphAlignmentJustifyMediumItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleParagraphAlignmentLeftItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleParagraphAlignmentRightItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleParagraphAlignmentThaiDistributeItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleParagraphLeftToRightItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleParagraphRightToLeftItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleParagraphSuppressLineNumbersItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleShowHorizontalRulerItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleShowTableGridLinesItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleShowVerticalRulerItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleShowWhitespaceItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableAutoFitContentsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableAutoFitItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableAutoFitWindowItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsAllBordersItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsBottomBorderItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsBottomCenterAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsBottomLeftAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsBottomRightAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsInsideBorderItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsInsideHorizontalBorderItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsInsideVerticalBorderItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsLeftBorderItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsMiddleCenterAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsMiddleLeftAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsMiddleRightAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsOutsideBorderItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsRightBorderItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsTopBorderItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsTopCenterAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsTopLeftAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableCellsTopRightAlignmentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTableFixedColumnWidthItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTextCaseItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleTrackChangesBarItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ToggleViewMergedDataItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class UndoItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class UnprotectDocumentItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class UpdateTableOfContentsItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class UpdateTableOfFiguresItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ViewRibbonPage : global::DevExpress.XtraBars.Ribbon.RibbonPage
    {
    }
    public class ZoomInItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ZoomOutItem : global::DevExpress.XtraBars.BarItem
    {
    }
    public class ZoomRibbonPageGroup : global::DevExpress.XtraBars.Ribbon.RibbonPageGroup
    {
    }
}
