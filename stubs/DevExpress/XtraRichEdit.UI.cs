// Stand-in for the DevExpress WinForms suite, which no registry serves: namespace DevExpress.XtraRichEdit.UI.
// The ribbon items, pages, groups and categories that FrmWord's designer creates. They are inert: each is the
// plain bar item, page or group its name implies (commands are not wired to the document). Pages, groups,
// categories and sub menus accept the designer's ISupportInitialize calls.
using System.ComponentModel;
using DevExpress.XtraBars;
using DevExpress.XtraBars.Ribbon;
using DevExpress.XtraRichEdit.Commands;

namespace DevExpress.XtraRichEdit.UI
{
    // Binds the ribbon's command items to a RichEditControl (designer: BarItems.Add, Control).
    public class RichEditBarController : global::DevExpress.XtraBars.Commands.ControlCommandBarControllerBase<RichEditControl, RichEditCommandId>, ISupportInitialize
    {
        public RichEditBarController() { }
        public RichEditBarController(IContainer container) { container?.Add(this); }
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
    }

    // Contextual tool categories (header/footer, table, picture) shown while such content is being edited.
    public class HeaderFooterToolsRibbonPageCategory : RibbonPageCategory, ISupportInitialize
    {
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
        /// <summary>
        /// The Control property only stores the editor here, and nothing reads it to show or hide
        /// the category. In the DevExpress library, the controller makes this category visible
        /// while the caret is in a header or footer. In this stub, it stays as the designer leaves
        /// it.
        /// </summary>
        public RichEditControl Control { get; set; }
        public void SuspendLayout() { }
        public void ResumeLayout(bool performLayout) { }
    }
    public class TableToolsRibbonPageCategory : RibbonPageCategory, ISupportInitialize
    {
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
        /// <summary>
        /// As with the header and footer category, Control is only stored, and nothing reads it.
        /// The table tools category is not shown or hidden when the caret enters or leaves a table,
        /// unlike the library's contextual category.
        /// </summary>
        public RichEditControl Control { get; set; }
        public void SuspendLayout() { }
        public void ResumeLayout(bool performLayout) { }
    }
    public class FloatingPictureToolsRibbonPageCategory : RibbonPageCategory, ISupportInitialize
    {
        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { }
        /// <summary>
        /// Control is only stored here, so selecting a floating picture never shows this category,
        /// as the library's picture tools category would.
        /// </summary>
        public RichEditControl Control { get; set; }
        public void SuspendLayout() { }
        public void ResumeLayout(bool performLayout) { }
    }
    public class SetParagraphHeadingLevelItem : BarButtonItem { public int OutlineLevel { get; set; } }
    public class DisplayForReviewModeComboBox : global::DevExpress.XtraEditors.Repository.RepositoryItemComboBox { }

    // Pages
    public class FileRibbonPage : RibbonPage, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class FloatingPictureToolsFormatPage : RibbonPage, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class HeaderFooterToolsDesignRibbonPage : RibbonPage, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class HomeRibbonPage : RibbonPage, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class InsertRibbonPage : RibbonPage, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class MailingsRibbonPage : RibbonPage, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class PageLayoutRibbonPage : RibbonPage, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ReferencesRibbonPage : RibbonPage, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ReviewRibbonPage : RibbonPage, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class TableDesignRibbonPage : RibbonPage, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class TableLayoutRibbonPage : RibbonPage, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ViewRibbonPage : RibbonPage, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }

    // Page groups
    public class CaptionsRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ClipboardRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class CommonRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class DocumentChangesRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class DocumentCommentRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class DocumentProofingRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class DocumentProtectionRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class DocumentTrackingRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class DocumentViewsRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class EditingRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class FloatingPictureToolsArrangePageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class FloatingPictureToolsShapeStylesPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class FontRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class HeaderFooterRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class HeaderFooterToolsDesignCloseRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class HeaderFooterToolsDesignNavigationRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class HeaderFooterToolsDesignOptionsRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class IllustrationsRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class InfoRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class LinksRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class MailMergeRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class PageBackgroundRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class PageSetupRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class PagesRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ParagraphRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ShowRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class StylesRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class SymbolsRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class TableAlignmentRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class TableCellSizeRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class TableDrawBordersRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class TableMergeRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class TableOfContentsRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class TableRowsAndColumnsRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class TableStyleOptionsRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class TableStylesRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class TableTableRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class TablesRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class TextRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ZoomRibbonPageGroup : RibbonPageGroup, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }

    // Command buttons
    public class AcceptAndMoveToNextSubItem : BarButtonItem { }
    public class AddSpacingAfterParagraphItem : BarButtonItem { }
    public class AddSpacingBeforeParagraphItem : BarButtonItem { }
    public class CapitalizeEachWordCaseItem : BarButtonItem { }
    public class ChangeFloatingObjectFillColorItem : BarButtonItem { }
    public class ChangeFloatingObjectOutlineColorItem : BarButtonItem { }
    public class ChangeFontColorItem : BarButtonItem { }
    public class ChangeFontHighlightColorItem : BarButtonItem { }
    public class ChangeLanguageItem : BarButtonItem { }
    public class ChangePageColorItem : BarButtonItem { }
    public class ChangeParagraphBackColorItem : BarButtonItem { }
    public class ChangeRangeEditingPermissionsItem : BarButtonItem { }
    public class ChangeSectionPaperKindItem : BarButtonItem { }
    public class ChangeTableBorderColorItem : BarButtonItem { }
    public class ChangeTableCellsShadingItem : BarButtonItem { }
    public class CheckSpellingItem : BarButtonItem { }
    public class ClearFormattingItem : BarButtonItem { }
    public class ClosePageHeaderFooterItem : BarButtonItem { }
    public class CopyItem : BarButtonItem { }
    public class CutItem : BarButtonItem { }
    public class DecreaseIndentItem : BarButtonItem { }
    public class DeleteAllCommentsItem : BarButtonItem { }
    public class DeleteAllCommentsShownItem : BarButtonItem { }
    public class DeleteOneCommentItem : BarButtonItem { }
    public class DeleteTableColumnsItem : BarButtonItem { }
    public class DeleteTableItem : BarButtonItem { }
    public class DeleteTableRowsItem : BarButtonItem { }
    public class EditPageFooterItem : BarButtonItem { }
    public class EditPageHeaderItem : BarButtonItem { }
    public class EncryptDocumentItem : BarButtonItem { }
    public class FileNewItem : BarButtonItem { }
    public class FileOpenItem : BarButtonItem { }
    public class FileSaveAsItem : BarButtonItem { }
    public class FileSaveItem : BarButtonItem { }
    public class FindItem : BarButtonItem { }
    public class FloatingObjectBringForwardItem : BarButtonItem { }
    public class FloatingObjectBringInFrontOfTextItem : BarButtonItem { }
    public class FloatingObjectBringToFrontItem : BarButtonItem { }
    public class FloatingObjectSendBackwardItem : BarButtonItem { }
    public class FloatingObjectSendBehindTextItem : BarButtonItem { }
    public class FloatingObjectSendToBackItem : BarButtonItem { }
    public class FontSizeDecreaseItem : BarButtonItem { }
    public class FontSizeIncreaseItem : BarButtonItem { }
    public class GoToNextHeaderFooterItem : BarButtonItem { }
    public class GoToPageFooterItem : BarButtonItem { }
    public class GoToPageHeaderItem : BarButtonItem { }
    public class GoToPreviousHeaderFooterItem : BarButtonItem { }
    public class IncreaseIndentItem : BarButtonItem { }
    public class InsertBookmarkItem : BarButtonItem { }
    public class InsertColumnBreakItem : BarButtonItem { }
    public class InsertEquationsCaptionItems : BarButtonItem { }
    public class InsertFiguresCaptionItems : BarButtonItem { }
    public class InsertFloatingPictureItem : BarButtonItem { }
    public class InsertHyperlinkItem : BarButtonItem { }
    public class InsertMergeFieldItem : BarButtonItem { }
    public class InsertPageBreakItem : BarButtonItem { }
    public class InsertPageBreakItem2 : BarButtonItem { }
    public class InsertPageCountItem : BarButtonItem { }
    public class InsertPageNumberItem : BarButtonItem { }
    public class InsertSectionBreakContinuousItem : BarButtonItem { }
    public class InsertSectionBreakEvenPageItem : BarButtonItem { }
    public class InsertSectionBreakNextPageItem : BarButtonItem { }
    public class InsertSectionBreakOddPageItem : BarButtonItem { }
    public class InsertSymbolItem : BarButtonItem { }
    public class InsertTableColumnToLeftItem : BarButtonItem { }
    public class InsertTableColumnToRightItem : BarButtonItem { }
    public class InsertTableItem : BarButtonItem { }
    public class InsertTableOfContentsItem : BarButtonItem { }
    public class InsertTableOfEquationsItems : BarButtonItem { }
    public class InsertTableOfFiguresItems : BarButtonItem { }
    public class InsertTableOfTablesItems : BarButtonItem { }
    public class InsertTableRowAboveItem : BarButtonItem { }
    public class InsertTableRowBelowItem : BarButtonItem { }
    public class InsertTablesCaptionItems : BarButtonItem { }
    public class InsertTextBoxItem : BarButtonItem { }
    public class MakeTextLowerCaseItem : BarButtonItem { }
    public class MakeTextUpperCaseItem : BarButtonItem { }
    public class MergeTableCellsItem : BarButtonItem { }
    public class NewCommentItem : BarButtonItem { }
    public class NextChangeItem : BarButtonItem { }
    public class NextCommentItem : BarButtonItem { }
    public class PasteItem : BarButtonItem { }
    public class PasteSpecialItem : BarButtonItem { }
    public class PreviousChangeItem : BarButtonItem { }
    public class PreviousCommentItem : BarButtonItem { }
    public class PrintItem : BarButtonItem { }
    public class PrintPreviewItem : BarButtonItem { }
    public class ProtectDocumentItem : BarButtonItem { }
    public class QuickPrintItem : BarButtonItem { }
    public class RedoItem : BarButtonItem { }
    public class RejectAndMoveToNextSubItem : BarButtonItem { }
    public class RemoveSpacingAfterParagraphItem : BarButtonItem { }
    public class RemoveSpacingBeforeParagraphItem : BarButtonItem { }
    public class ReplaceItem : BarButtonItem { }
    public class ResetTableCellsAllBordersItem : BarButtonItem { }
    public class ReviewingPaneItem : BarButtonItem { }
    public class RtlDecreaseIndentItem : BarButtonItem { }
    public class RtlIncreaseIndentItem : BarButtonItem { }
    public class RtlToggleBulletedListItem : BarButtonItem { }
    public class RtlToggleMultiLevelListItem : BarButtonItem { }
    public class RtlToggleNumberingListItem : BarButtonItem { }
    public class SelectTableCellItem : BarButtonItem { }
    public class SelectTableColumnItem : BarButtonItem { }
    public class SelectTableItem : BarButtonItem { }
    public class SelectTableRowItem : BarButtonItem { }
    public class SetDoubleParagraphSpacingItem : BarButtonItem { }
    public class SetFloatingObjectBehindTextWrapTypeItem : BarButtonItem { }
    public class SetFloatingObjectBottomCenterAlignmentItem : BarButtonItem { }
    public class SetFloatingObjectBottomLeftAlignmentItem : BarButtonItem { }
    public class SetFloatingObjectBottomRightAlignmentItem : BarButtonItem { }
    public class SetFloatingObjectInFrontOfTextWrapTypeItem : BarButtonItem { }
    public class SetFloatingObjectInlineTextWrapTypeItem : BarButtonItem { }
    public class SetFloatingObjectMiddleCenterAlignmentItem : BarButtonItem { }
    public class SetFloatingObjectMiddleLeftAlignmentItem : BarButtonItem { }
    public class SetFloatingObjectMiddleRightAlignmentItem : BarButtonItem { }
    public class SetFloatingObjectSquareTextWrapTypeItem : BarButtonItem { }
    public class SetFloatingObjectThroughTextWrapTypeItem : BarButtonItem { }
    public class SetFloatingObjectTightTextWrapTypeItem : BarButtonItem { }
    public class SetFloatingObjectTopAndBottomTextWrapTypeItem : BarButtonItem { }
    public class SetFloatingObjectTopCenterAlignmentItem : BarButtonItem { }
    public class SetFloatingObjectTopLeftAlignmentItem : BarButtonItem { }
    public class SetFloatingObjectTopRightAlignmentItem : BarButtonItem { }
    public class SetHyphenateDocumentAutomaticItem : BarButtonItem { }
    public class SetHyphenateDocumentNoneItem : BarButtonItem { }
    public class SetLandscapePageOrientationItem : BarButtonItem { }
    public class SetModerateSectionPageMarginsItem : BarButtonItem { }
    public class SetNarrowSectionPageMarginsItem : BarButtonItem { }
    public class SetNormalSectionPageMarginsItem : BarButtonItem { }
    public class SetPortraitPageOrientationItem : BarButtonItem { }
    public class SetSectionLineNumberingContinuousItem : BarButtonItem { }
    public class SetSectionLineNumberingNoneItem : BarButtonItem { }
    public class SetSectionLineNumberingRestartNewPageItem : BarButtonItem { }
    public class SetSectionLineNumberingRestartNewSectionItem : BarButtonItem { }
    public class SetSectionOneColumnItem : BarButtonItem { }
    public class SetSectionThreeColumnsItem : BarButtonItem { }
    public class SetSectionTwoColumnsItem : BarButtonItem { }
    public class SetSesquialteralParagraphSpacingItem : BarButtonItem { }
    public class SetSingleParagraphSpacingItem : BarButtonItem { }
    public class SetWideSectionPageMarginsItem : BarButtonItem { }
    public class ShowAllFieldCodesItem : BarButtonItem { }
    public class ShowAllFieldResultsItem : BarButtonItem { }
    public class ShowColumnsSetupFormItem : BarButtonItem { }
    public class ShowDeleteTableCellsFormItem : BarButtonItem { }
    public class ShowDocumentPropertiesFormItem : BarButtonItem { }
    public class ShowHyphenationOptionsFormItem : BarButtonItem { }
    public class ShowLineNumberingFormItem : BarButtonItem { }
    public class ShowLineSpacingFormItem : BarButtonItem { }
    public class ShowMarkupSubItem : BarButtonItem { }
    public class ShowPageMarginsSetupFormItem : BarButtonItem { }
    public class ShowSplitTableCellsForm : BarButtonItem { }
    public class ShowTableOptionsFormItem : BarButtonItem { }
    public class ShowTablePropertiesFormItem : BarButtonItem { }
    public class SplitTableItem : BarButtonItem { }
    public class ToggleTextCaseItem : BarButtonItem { }
    public class ToggleTrackChangesBarItem : BarButtonItem { }
    public class UndoItem : BarButtonItem { }
    public class UnprotectDocumentItem : BarButtonItem { }
    public class UpdateTableOfContentsItem : BarButtonItem { }
    public class UpdateTableOfFiguresItem : BarButtonItem { }
    public class ZoomInItem : BarButtonItem { }
    public class ZoomOutItem : BarButtonItem { }

    // Toggle (check) items
    public class SwitchToDraftViewItem : BarCheckItem { }
    public class SwitchToPrintLayoutViewItem : BarCheckItem { }
    public class SwitchToSimpleViewItem : BarCheckItem { }
    public class ToggleBandedColumnsItem : BarCheckItem { }
    public class ToggleBandedRowsItem : BarCheckItem { }
    public class ToggleBulletedListItem : BarCheckItem { }
    public class ToggleDifferentFirstPageItem : BarCheckItem { }
    public class ToggleDifferentOddAndEvenPagesItem : BarCheckItem { }
    public class ToggleFirstColumnItem : BarCheckItem { }
    public class ToggleFirstRowItem : BarCheckItem { }
    public class ToggleFontBoldItem : BarCheckItem { }
    public class ToggleFontDoubleStrikeoutItem : BarCheckItem { }
    public class ToggleFontDoubleUnderlineItem : BarCheckItem { }
    public class ToggleFontItalicItem : BarCheckItem { }
    public class ToggleFontStrikeoutItem : BarCheckItem { }
    public class ToggleFontSubscriptItem : BarCheckItem { }
    public class ToggleFontSuperscriptItem : BarCheckItem { }
    public class ToggleFontUnderlineItem : BarCheckItem { }
    public class ToggleLastColumnItem : BarCheckItem { }
    public class ToggleLastRowItem : BarCheckItem { }
    public class ToggleLinkToPreviousItem : BarCheckItem { }
    public class ToggleMultiLevelListItem : BarCheckItem { }
    public class ToggleNumberingListItem : BarCheckItem { }
    public class ToggleParagraphAlignmentArabicJustifyItem : BarCheckItem { }
    public class ToggleParagraphAlignmentCenterItem : BarCheckItem { }
    public class ToggleParagraphAlignmentDistributeItem : BarCheckItem { }
    public class ToggleParagraphAlignmentJustifyHighItem : BarCheckItem { }
    public class ToggleParagraphAlignmentJustifyItem : BarCheckItem { }
    public class ToggleParagraphAlignmentJustifyLowItem : BarCheckItem { }
    public class ToggleParagraphAlignmentJustifyMediumItem : BarCheckItem { }
    public class ToggleParagraphAlignmentLeftItem : BarCheckItem { }
    public class ToggleParagraphAlignmentRightItem : BarCheckItem { }
    public class ToggleParagraphAlignmentThaiDistributeItem : BarCheckItem { }
    public class ToggleParagraphLeftToRightItem : BarCheckItem { }
    public class ToggleParagraphRightToLeftItem : BarCheckItem { }
    public class ToggleParagraphSuppressLineNumbersItem : BarCheckItem { }
    public class ToggleShowHorizontalRulerItem : BarCheckItem { }
    public class ToggleShowTableGridLinesItem : BarCheckItem { }
    public class ToggleShowVerticalRulerItem : BarCheckItem { }
    public class ToggleShowWhitespaceItem : BarCheckItem { }
    public class ToggleTableAutoFitContentsItem : BarCheckItem { }
    public class ToggleTableAutoFitWindowItem : BarCheckItem { }
    public class ToggleTableCellsAllBordersItem : BarCheckItem { }
    public class ToggleTableCellsBottomBorderItem : BarCheckItem { }
    public class ToggleTableCellsBottomCenterAlignmentItem : BarCheckItem { }
    public class ToggleTableCellsBottomLeftAlignmentItem : BarCheckItem { }
    public class ToggleTableCellsBottomRightAlignmentItem : BarCheckItem { }
    public class ToggleTableCellsInsideBorderItem : BarCheckItem { }
    public class ToggleTableCellsInsideHorizontalBorderItem : BarCheckItem { }
    public class ToggleTableCellsInsideVerticalBorderItem : BarCheckItem { }
    public class ToggleTableCellsLeftBorderItem : BarCheckItem { }
    public class ToggleTableCellsMiddleCenterAlignmentItem : BarCheckItem { }
    public class ToggleTableCellsMiddleLeftAlignmentItem : BarCheckItem { }
    public class ToggleTableCellsMiddleRightAlignmentItem : BarCheckItem { }
    public class ToggleTableCellsOutsideBorderItem : BarCheckItem { }
    public class ToggleTableCellsRightBorderItem : BarCheckItem { }
    public class ToggleTableCellsTopBorderItem : BarCheckItem { }
    public class ToggleTableCellsTopCenterAlignmentItem : BarCheckItem { }
    public class ToggleTableCellsTopLeftAlignmentItem : BarCheckItem { }
    public class ToggleTableCellsTopRightAlignmentItem : BarCheckItem { }
    public class ToggleTableFixedColumnWidthItem : BarCheckItem { }
    public class ToggleViewMergedDataItem : BarCheckItem { }

    // Drop-down sub menus
    public class AddParagraphsToTableOfContentItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ChangeFloatingObjectAlignmentItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ChangeFloatingObjectTextWrapTypeItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ChangeHyphenationOptionsItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ChangeParagraphLineSpacingItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ChangeSectionColumnsItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ChangeSectionLineNumberingItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ChangeSectionPageMarginsItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ChangeSectionPageOrientationItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ChangeTableBordersItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ChangeTextCaseItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class DeleteCommentsItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class DeleteTableElementsItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class FloatingObjectBringForwardSubItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class FloatingObjectSendBackwardSubItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class InsertBreakItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class InsertCaptionPlaceholderItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class InsertTableOfFiguresPlaceholderItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class SelectTableElementsItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ToggleParagraphAlignmentArabicJustifyGroupItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }
    public class ToggleTableAutoFitItem : BarSubItem, ISupportInitialize { void ISupportInitialize.BeginInit() { } void ISupportInitialize.EndInit() { } }

    // Edit items (font name/size, border line style/weight, review mode)
    public class ChangeDisplayForReviewModeItem : BarEditItem { }
    public class ChangeFloatingObjectOutlineWeightItem : BarEditItem { }
    public class ChangeFontNameItem : BarEditItem { }
    public class ChangeFontSizeItem : BarEditItem { }
    public class ChangeTableBorderLineStyleItem : BarEditItem { }
    public class ChangeTableBorderLineWeightItem : BarEditItem { }

    // Style galleries
    public class GalleryChangeStyleItem : RibbonGalleryBarItem { }
    public class GalleryChangeTableStyleItem : RibbonGalleryBarItem { }
}
