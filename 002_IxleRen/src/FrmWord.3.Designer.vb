Partial Class FrmWord
    Inherits DevExpress.XtraEditors.XtraForm

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmWord))
        Dim reduceOperation1 As DevExpress.XtraBars.Ribbon.ReduceOperation = New DevExpress.XtraBars.Ribbon.ReduceOperation()
        CType(Me.ChangeTableBordersItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectTableElementsItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeleteTableElementsItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ToggleTableAutoFitItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemFloatingObjectOutlineWeight1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChangeFloatingObjectTextWrapTypeItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChangeFloatingObjectAlignmentItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FloatingObjectBringForwardSubItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FloatingObjectSendBackwardSubItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderFooterToolsRibbonPageCategory1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderFooterToolsRibbonPageCategory1.SuspendLayout()
        CType(Me.HeaderFooterToolsDesignRibbonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderFooterToolsDesignNavigationRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderFooterToolsDesignOptionsRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HeaderFooterToolsDesignCloseRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableToolsRibbonPageCategory1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableToolsRibbonPageCategory1.SuspendLayout()
        CType(Me.TableDesignRibbonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableStyleOptionsRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableStylesRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableDrawBordersRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableLayoutRibbonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableTableRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableRowsAndColumnsRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableMergeRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableCellSizeRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TableAlignmentRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FloatingPictureToolsRibbonPageCategory1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FloatingPictureToolsRibbonPageCategory1.SuspendLayout()
        CType(Me.FloatingPictureToolsFormatPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FloatingPictureToolsShapeStylesPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FloatingPictureToolsArrangePageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileRibbonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommonRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InfoRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HomeRibbonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClipboardRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FontRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParagraphRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StylesRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EditingRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InsertRibbonPage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PagesRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TablesRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IllustrationsRibbonPageGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'ChangeTableBordersItem1
        '
        Me.ChangeTableBordersItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsBottomBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsTopBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsLeftBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsRightBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ResetTableCellsAllBordersItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsAllBordersItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsOutsideBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideHorizontalBorderItem1, True), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideVerticalBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(DevExpress.XtraBars.BarLinkUserDefines.KeyTip, Me.ToggleShowTableGridLinesItem1, "", True, True, True, 0, Nothing, DevExpress.XtraBars.BarItemPaintStyle.Standard, "TG", "")})
        Me.ChangeTableBordersItem1.Name = "ChangeTableBordersItem1"
        '
        'ToggleTableCellsBottomBorderItem1
        '
        Me.ToggleTableCellsBottomBorderItem1.Id = 197
        Me.ToggleTableCellsBottomBorderItem1.Name = "ToggleTableCellsBottomBorderItem1"
        '
        'ToggleTableCellsTopBorderItem1
        '
        Me.ToggleTableCellsTopBorderItem1.Id = 198
        Me.ToggleTableCellsTopBorderItem1.Name = "ToggleTableCellsTopBorderItem1"
        '
        'ToggleTableCellsLeftBorderItem1
        '
        Me.ToggleTableCellsLeftBorderItem1.Id = 199
        Me.ToggleTableCellsLeftBorderItem1.Name = "ToggleTableCellsLeftBorderItem1"
        '
        'ToggleTableCellsRightBorderItem1
        '
        Me.ToggleTableCellsRightBorderItem1.Id = 200
        Me.ToggleTableCellsRightBorderItem1.Name = "ToggleTableCellsRightBorderItem1"
        '
        'ResetTableCellsAllBordersItem1
        '
        Me.ResetTableCellsAllBordersItem1.Id = 201
        Me.ResetTableCellsAllBordersItem1.Name = "ResetTableCellsAllBordersItem1"
        '
        'ToggleTableCellsAllBordersItem1
        '
        Me.ToggleTableCellsAllBordersItem1.Id = 202
        Me.ToggleTableCellsAllBordersItem1.Name = "ToggleTableCellsAllBordersItem1"
        '
        'ToggleTableCellsOutsideBorderItem1
        '
        Me.ToggleTableCellsOutsideBorderItem1.Id = 203
        Me.ToggleTableCellsOutsideBorderItem1.Name = "ToggleTableCellsOutsideBorderItem1"
        '
        'ToggleTableCellsInsideBorderItem1
        '
        Me.ToggleTableCellsInsideBorderItem1.Id = 204
        Me.ToggleTableCellsInsideBorderItem1.Name = "ToggleTableCellsInsideBorderItem1"
        '
        'ToggleTableCellsInsideHorizontalBorderItem1
        '
        Me.ToggleTableCellsInsideHorizontalBorderItem1.Id = 205
        Me.ToggleTableCellsInsideHorizontalBorderItem1.Name = "ToggleTableCellsInsideHorizontalBorderItem1"
        '
        'ToggleTableCellsInsideVerticalBorderItem1
        '
        Me.ToggleTableCellsInsideVerticalBorderItem1.Id = 206
        Me.ToggleTableCellsInsideVerticalBorderItem1.Name = "ToggleTableCellsInsideVerticalBorderItem1"
        '
        'ToggleShowTableGridLinesItem1
        '
        Me.ToggleShowTableGridLinesItem1.Id = 207
        Me.ToggleShowTableGridLinesItem1.Name = "ToggleShowTableGridLinesItem1"
        '
        'ChangeTableCellsShadingItem1
        '
        Me.ChangeTableCellsShadingItem1.Id = 208
        Me.ChangeTableCellsShadingItem1.Name = "ChangeTableCellsShadingItem1"
        '
        'SelectTableElementsItem1
        '
        Me.SelectTableElementsItem1.Id = 209
        Me.SelectTableElementsItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableCellItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableColumnItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableRowItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableItem1)})
        Me.SelectTableElementsItem1.Name = "SelectTableElementsItem1"
        '
        'SelectTableCellItem1
        '
        Me.SelectTableCellItem1.Id = 210
        Me.SelectTableCellItem1.Name = "SelectTableCellItem1"
        '
        'SelectTableColumnItem1
        '
        Me.SelectTableColumnItem1.Id = 211
        Me.SelectTableColumnItem1.Name = "SelectTableColumnItem1"
        '
        'SelectTableRowItem1
        '
        Me.SelectTableRowItem1.Id = 212
        Me.SelectTableRowItem1.Name = "SelectTableRowItem1"
        '
        'SelectTableItem1
        '
        Me.SelectTableItem1.Id = 213
        Me.SelectTableItem1.Name = "SelectTableItem1"
        '
        'ShowTablePropertiesFormItem1
        '
        Me.ShowTablePropertiesFormItem1.Id = 214
        Me.ShowTablePropertiesFormItem1.Name = "ShowTablePropertiesFormItem1"
        '
        'DeleteTableElementsItem1
        '
        Me.DeleteTableElementsItem1.Id = 215
        Me.DeleteTableElementsItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ShowDeleteTableCellsFormItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteTableColumnsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteTableRowsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteTableItem1)})
        Me.DeleteTableElementsItem1.Name = "DeleteTableElementsItem1"
        '
        'ShowDeleteTableCellsFormItem1
        '
        Me.ShowDeleteTableCellsFormItem1.Id = 216
        Me.ShowDeleteTableCellsFormItem1.Name = "ShowDeleteTableCellsFormItem1"
        '
        'DeleteTableColumnsItem1
        '
        Me.DeleteTableColumnsItem1.Id = 217
        Me.DeleteTableColumnsItem1.Name = "DeleteTableColumnsItem1"
        '
        'DeleteTableRowsItem1
        '
        Me.DeleteTableRowsItem1.Id = 218
        Me.DeleteTableRowsItem1.Name = "DeleteTableRowsItem1"
        '
        'DeleteTableItem1
        '
        Me.DeleteTableItem1.Id = 219
        Me.DeleteTableItem1.Name = "DeleteTableItem1"
        '
        'InsertTableRowAboveItem1
        '
        Me.InsertTableRowAboveItem1.Id = 220
        Me.InsertTableRowAboveItem1.Name = "InsertTableRowAboveItem1"
        '
        'InsertTableRowBelowItem1
        '
        Me.InsertTableRowBelowItem1.Id = 221
        Me.InsertTableRowBelowItem1.Name = "InsertTableRowBelowItem1"
        '
        'InsertTableColumnToLeftItem1
        '
        Me.InsertTableColumnToLeftItem1.Id = 222
        Me.InsertTableColumnToLeftItem1.Name = "InsertTableColumnToLeftItem1"
        '
        'InsertTableColumnToRightItem1
        '
        Me.InsertTableColumnToRightItem1.Id = 223
        Me.InsertTableColumnToRightItem1.Name = "InsertTableColumnToRightItem1"
        '
        'MergeTableCellsItem1
        '
        Me.MergeTableCellsItem1.Id = 224
        Me.MergeTableCellsItem1.Name = "MergeTableCellsItem1"
        '
        'ShowSplitTableCellsForm1
        '
        Me.ShowSplitTableCellsForm1.Id = 225
        Me.ShowSplitTableCellsForm1.Name = "ShowSplitTableCellsForm1"
        '
        'SplitTableItem1
        '
        Me.SplitTableItem1.Id = 226
        Me.SplitTableItem1.Name = "SplitTableItem1"
        '
        'ToggleTableAutoFitItem1
        '
        Me.ToggleTableAutoFitItem1.Id = 227
        Me.ToggleTableAutoFitItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableAutoFitContentsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableAutoFitWindowItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableFixedColumnWidthItem1)})
        Me.ToggleTableAutoFitItem1.Name = "ToggleTableAutoFitItem1"
        '
        'ToggleTableAutoFitContentsItem1
        '
        Me.ToggleTableAutoFitContentsItem1.Id = 228
        Me.ToggleTableAutoFitContentsItem1.Name = "ToggleTableAutoFitContentsItem1"
        '
        'ToggleTableAutoFitWindowItem1
        '
        Me.ToggleTableAutoFitWindowItem1.Id = 229
        Me.ToggleTableAutoFitWindowItem1.Name = "ToggleTableAutoFitWindowItem1"
        '
        'ToggleTableFixedColumnWidthItem1
        '
        Me.ToggleTableFixedColumnWidthItem1.Id = 230
        Me.ToggleTableFixedColumnWidthItem1.Name = "ToggleTableFixedColumnWidthItem1"
        '
        'ToggleTableCellsTopLeftAlignmentItem1
        '
        Me.ToggleTableCellsTopLeftAlignmentItem1.Id = 231
        Me.ToggleTableCellsTopLeftAlignmentItem1.Name = "ToggleTableCellsTopLeftAlignmentItem1"
        '
        'ToggleTableCellsMiddleLeftAlignmentItem1
        '
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.Id = 232
        Me.ToggleTableCellsMiddleLeftAlignmentItem1.Name = "ToggleTableCellsMiddleLeftAlignmentItem1"
        '
        'ToggleTableCellsBottomLeftAlignmentItem1
        '
        Me.ToggleTableCellsBottomLeftAlignmentItem1.Id = 233
        Me.ToggleTableCellsBottomLeftAlignmentItem1.Name = "ToggleTableCellsBottomLeftAlignmentItem1"
        '
        'ToggleTableCellsTopCenterAlignmentItem1
        '
        Me.ToggleTableCellsTopCenterAlignmentItem1.Id = 234
        Me.ToggleTableCellsTopCenterAlignmentItem1.Name = "ToggleTableCellsTopCenterAlignmentItem1"
        '
        'ToggleTableCellsMiddleCenterAlignmentItem1
        '
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.Id = 235
        Me.ToggleTableCellsMiddleCenterAlignmentItem1.Name = "ToggleTableCellsMiddleCenterAlignmentItem1"
        '
        'ToggleTableCellsBottomCenterAlignmentItem1
        '
        Me.ToggleTableCellsBottomCenterAlignmentItem1.Id = 236
        Me.ToggleTableCellsBottomCenterAlignmentItem1.Name = "ToggleTableCellsBottomCenterAlignmentItem1"
        '
        'ToggleTableCellsTopRightAlignmentItem1
        '
        Me.ToggleTableCellsTopRightAlignmentItem1.Id = 237
        Me.ToggleTableCellsTopRightAlignmentItem1.Name = "ToggleTableCellsTopRightAlignmentItem1"
        '
        'ToggleTableCellsMiddleRightAlignmentItem1
        '
        Me.ToggleTableCellsMiddleRightAlignmentItem1.Id = 238
        Me.ToggleTableCellsMiddleRightAlignmentItem1.Name = "ToggleTableCellsMiddleRightAlignmentItem1"
        '
        'ToggleTableCellsBottomRightAlignmentItem1
        '
        Me.ToggleTableCellsBottomRightAlignmentItem1.Id = 239
        Me.ToggleTableCellsBottomRightAlignmentItem1.Name = "ToggleTableCellsBottomRightAlignmentItem1"
        '
        'ShowTableOptionsFormItem1
        '
        Me.ShowTableOptionsFormItem1.Id = 240
        Me.ShowTableOptionsFormItem1.Name = "ShowTableOptionsFormItem1"
        '
        'ChangeFloatingObjectFillColorItem1
        '
        Me.ChangeFloatingObjectFillColorItem1.Id = 241
        Me.ChangeFloatingObjectFillColorItem1.Name = "ChangeFloatingObjectFillColorItem1"
        '
        'ChangeFloatingObjectOutlineColorItem1
        '
        Me.ChangeFloatingObjectOutlineColorItem1.Id = 242
        Me.ChangeFloatingObjectOutlineColorItem1.Name = "ChangeFloatingObjectOutlineColorItem1"
        '
        'ChangeFloatingObjectOutlineWeightItem1
        '
        Me.ChangeFloatingObjectOutlineWeightItem1.Edit = Me.RepositoryItemFloatingObjectOutlineWeight1
        Me.ChangeFloatingObjectOutlineWeightItem1.EditValue = 20
        Me.ChangeFloatingObjectOutlineWeightItem1.Id = 243
        Me.ChangeFloatingObjectOutlineWeightItem1.Name = "ChangeFloatingObjectOutlineWeightItem1"
        '
        'RepositoryItemFloatingObjectOutlineWeight1
        '
        Me.RepositoryItemFloatingObjectOutlineWeight1.AutoHeight = False
        Me.RepositoryItemFloatingObjectOutlineWeight1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemFloatingObjectOutlineWeight1.Control = Me.RichEditControl1
        Me.RepositoryItemFloatingObjectOutlineWeight1.Name = "RepositoryItemFloatingObjectOutlineWeight1"
        '
        'ChangeFloatingObjectTextWrapTypeItem1
        '
        Me.ChangeFloatingObjectTextWrapTypeItem1.Id = 244
        Me.ChangeFloatingObjectTextWrapTypeItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectInlineTextWrapTypeItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectSquareTextWrapTypeItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectTightTextWrapTypeItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectThroughTextWrapTypeItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectTopAndBottomTextWrapTypeItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectBehindTextWrapTypeItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectInFrontOfTextWrapTypeItem1)})
        Me.ChangeFloatingObjectTextWrapTypeItem1.Name = "ChangeFloatingObjectTextWrapTypeItem1"
        '
        'SetFloatingObjectInlineTextWrapTypeItem1
        '
        Me.SetFloatingObjectInlineTextWrapTypeItem1.Id = 245
        Me.SetFloatingObjectInlineTextWrapTypeItem1.Name = "SetFloatingObjectInlineTextWrapTypeItem1"
        '
        'SetFloatingObjectSquareTextWrapTypeItem1
        '
        Me.SetFloatingObjectSquareTextWrapTypeItem1.Id = 246
        Me.SetFloatingObjectSquareTextWrapTypeItem1.Name = "SetFloatingObjectSquareTextWrapTypeItem1"
        '
        'SetFloatingObjectTightTextWrapTypeItem1
        '
        Me.SetFloatingObjectTightTextWrapTypeItem1.Id = 247
        Me.SetFloatingObjectTightTextWrapTypeItem1.Name = "SetFloatingObjectTightTextWrapTypeItem1"
        '
        'SetFloatingObjectThroughTextWrapTypeItem1
        '
        Me.SetFloatingObjectThroughTextWrapTypeItem1.Id = 248
        Me.SetFloatingObjectThroughTextWrapTypeItem1.Name = "SetFloatingObjectThroughTextWrapTypeItem1"
        '
        'SetFloatingObjectTopAndBottomTextWrapTypeItem1
        '
        Me.SetFloatingObjectTopAndBottomTextWrapTypeItem1.Id = 249
        Me.SetFloatingObjectTopAndBottomTextWrapTypeItem1.Name = "SetFloatingObjectTopAndBottomTextWrapTypeItem1"
        '
        'SetFloatingObjectBehindTextWrapTypeItem1
        '
        Me.SetFloatingObjectBehindTextWrapTypeItem1.Id = 250
        Me.SetFloatingObjectBehindTextWrapTypeItem1.Name = "SetFloatingObjectBehindTextWrapTypeItem1"
        '
        'SetFloatingObjectInFrontOfTextWrapTypeItem1
        '
        Me.SetFloatingObjectInFrontOfTextWrapTypeItem1.Id = 251
        Me.SetFloatingObjectInFrontOfTextWrapTypeItem1.Name = "SetFloatingObjectInFrontOfTextWrapTypeItem1"
        '
        'ChangeFloatingObjectAlignmentItem1
        '
        Me.ChangeFloatingObjectAlignmentItem1.Id = 252
        Me.ChangeFloatingObjectAlignmentItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectTopLeftAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectTopCenterAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectTopRightAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectMiddleLeftAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectMiddleCenterAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectMiddleRightAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectBottomLeftAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectBottomCenterAlignmentItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetFloatingObjectBottomRightAlignmentItem1)})
        Me.ChangeFloatingObjectAlignmentItem1.Name = "ChangeFloatingObjectAlignmentItem1"
        '
        'SetFloatingObjectTopLeftAlignmentItem1
        '
        Me.SetFloatingObjectTopLeftAlignmentItem1.Id = 253
        Me.SetFloatingObjectTopLeftAlignmentItem1.Name = "SetFloatingObjectTopLeftAlignmentItem1"
        '
        'SetFloatingObjectTopCenterAlignmentItem1
        '
        Me.SetFloatingObjectTopCenterAlignmentItem1.Id = 254
        Me.SetFloatingObjectTopCenterAlignmentItem1.Name = "SetFloatingObjectTopCenterAlignmentItem1"
        '
        'SetFloatingObjectTopRightAlignmentItem1
        '
        Me.SetFloatingObjectTopRightAlignmentItem1.Id = 255
        Me.SetFloatingObjectTopRightAlignmentItem1.Name = "SetFloatingObjectTopRightAlignmentItem1"
        '
        'SetFloatingObjectMiddleLeftAlignmentItem1
        '
        Me.SetFloatingObjectMiddleLeftAlignmentItem1.Id = 256
        Me.SetFloatingObjectMiddleLeftAlignmentItem1.Name = "SetFloatingObjectMiddleLeftAlignmentItem1"
        '
        'SetFloatingObjectMiddleCenterAlignmentItem1
        '
        Me.SetFloatingObjectMiddleCenterAlignmentItem1.Id = 257
        Me.SetFloatingObjectMiddleCenterAlignmentItem1.Name = "SetFloatingObjectMiddleCenterAlignmentItem1"
        '
        'SetFloatingObjectMiddleRightAlignmentItem1
        '
        Me.SetFloatingObjectMiddleRightAlignmentItem1.Id = 258
        Me.SetFloatingObjectMiddleRightAlignmentItem1.Name = "SetFloatingObjectMiddleRightAlignmentItem1"
        '
        'SetFloatingObjectBottomLeftAlignmentItem1
        '
        Me.SetFloatingObjectBottomLeftAlignmentItem1.Id = 259
        Me.SetFloatingObjectBottomLeftAlignmentItem1.Name = "SetFloatingObjectBottomLeftAlignmentItem1"
        '
        'SetFloatingObjectBottomCenterAlignmentItem1
        '
        Me.SetFloatingObjectBottomCenterAlignmentItem1.Id = 260
        Me.SetFloatingObjectBottomCenterAlignmentItem1.Name = "SetFloatingObjectBottomCenterAlignmentItem1"
        '
        'SetFloatingObjectBottomRightAlignmentItem1
        '
        Me.SetFloatingObjectBottomRightAlignmentItem1.Id = 261
        Me.SetFloatingObjectBottomRightAlignmentItem1.Name = "SetFloatingObjectBottomRightAlignmentItem1"
        '
        'FloatingObjectBringForwardSubItem1
        '
        Me.FloatingObjectBringForwardSubItem1.Id = 262
        Me.FloatingObjectBringForwardSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.FloatingObjectBringForwardItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.FloatingObjectBringToFrontItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.FloatingObjectBringInFrontOfTextItem1)})
        Me.FloatingObjectBringForwardSubItem1.Name = "FloatingObjectBringForwardSubItem1"
        '
        'FloatingObjectBringForwardItem1
        '
        Me.FloatingObjectBringForwardItem1.Id = 263
        Me.FloatingObjectBringForwardItem1.Name = "FloatingObjectBringForwardItem1"
        '
        'FloatingObjectBringToFrontItem1
        '
        Me.FloatingObjectBringToFrontItem1.Id = 264
        Me.FloatingObjectBringToFrontItem1.Name = "FloatingObjectBringToFrontItem1"
        '
        'FloatingObjectBringInFrontOfTextItem1
        '
        Me.FloatingObjectBringInFrontOfTextItem1.Id = 265
        Me.FloatingObjectBringInFrontOfTextItem1.Name = "FloatingObjectBringInFrontOfTextItem1"
        '
        'FloatingObjectSendBackwardSubItem1
        '
        Me.FloatingObjectSendBackwardSubItem1.Id = 266
        Me.FloatingObjectSendBackwardSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.FloatingObjectSendBackwardItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.FloatingObjectSendToBackItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.FloatingObjectSendBehindTextItem1)})
        Me.FloatingObjectSendBackwardSubItem1.Name = "FloatingObjectSendBackwardSubItem1"
        '
        'FloatingObjectSendBackwardItem1
        '
        Me.FloatingObjectSendBackwardItem1.Id = 267
        Me.FloatingObjectSendBackwardItem1.Name = "FloatingObjectSendBackwardItem1"
        '
        'FloatingObjectSendToBackItem1
        '
        Me.FloatingObjectSendToBackItem1.Id = 268
        Me.FloatingObjectSendToBackItem1.Name = "FloatingObjectSendToBackItem1"
        '
        'FloatingObjectSendBehindTextItem1
        '
        Me.FloatingObjectSendBehindTextItem1.Id = 269
        Me.FloatingObjectSendBehindTextItem1.Name = "FloatingObjectSendBehindTextItem1"
        '
        'BarButtonItemTest
        '
        Me.BarButtonItemTest.Caption = "TEST"
        Me.BarButtonItemTest.Id = 270
        Me.BarButtonItemTest.Name = "BarButtonItemTest"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Kontrolle markieren"
        Me.BarButtonItem1.Id = 271
        Me.BarButtonItem1.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem1.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem1.Name = "BarButtonItem1"
        Me.BarButtonItem1.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Kontrolle aufheben"
        Me.BarButtonItem2.Id = 272
        Me.BarButtonItem2.ImageOptions.SvgImage = CType(resources.GetObject("BarButtonItem2.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.BarButtonItem2.Name = "BarButtonItem2"
        Me.BarButtonItem2.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'BarCheckItem1
        '
        Me.BarCheckItem1.Caption = "Format einfügen"
        Me.BarCheckItem1.Id = 275
        Me.BarCheckItem1.ImageOptions.Image = CType(resources.GetObject("BarCheckItem1.ImageOptions.Image"), System.Drawing.Image)
        Me.BarCheckItem1.Name = "BarCheckItem1"
        '
        'HeaderFooterToolsRibbonPageCategory1
        '
        Me.HeaderFooterToolsRibbonPageCategory1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(38, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.HeaderFooterToolsRibbonPageCategory1.Appearance.Options.UseBackColor = True
        Me.HeaderFooterToolsRibbonPageCategory1.Control = Me.RichEditControl1
        Me.HeaderFooterToolsRibbonPageCategory1.Name = "HeaderFooterToolsRibbonPageCategory1"
        Me.HeaderFooterToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.HeaderFooterToolsDesignRibbonPage1})
        '
        'HeaderFooterToolsDesignRibbonPage1
        '
        Me.HeaderFooterToolsDesignRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.HeaderFooterToolsDesignNavigationRibbonPageGroup1, Me.HeaderFooterToolsDesignOptionsRibbonPageGroup1, Me.HeaderFooterToolsDesignCloseRibbonPageGroup1})
        Me.HeaderFooterToolsDesignRibbonPage1.Name = "HeaderFooterToolsDesignRibbonPage1"
        '
        'HeaderFooterToolsDesignNavigationRibbonPageGroup1
        '
        Me.HeaderFooterToolsDesignNavigationRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HeaderFooterToolsDesignNavigationRibbonPageGroup1.ItemLinks.Add(Me.GoToPageHeaderItem1, "E")
        Me.HeaderFooterToolsDesignNavigationRibbonPageGroup1.ItemLinks.Add(Me.GoToPageFooterItem1, "G")
        Me.HeaderFooterToolsDesignNavigationRibbonPageGroup1.ItemLinks.Add(Me.GoToNextHeaderFooterItem1, "X")
        Me.HeaderFooterToolsDesignNavigationRibbonPageGroup1.ItemLinks.Add(Me.GoToPreviousHeaderFooterItem1, "R")
        Me.HeaderFooterToolsDesignNavigationRibbonPageGroup1.ItemLinks.Add(Me.ToggleLinkToPreviousItem1, "K")
        Me.HeaderFooterToolsDesignNavigationRibbonPageGroup1.Name = "HeaderFooterToolsDesignNavigationRibbonPageGroup1"
        '
        'HeaderFooterToolsDesignOptionsRibbonPageGroup1
        '
        Me.HeaderFooterToolsDesignOptionsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HeaderFooterToolsDesignOptionsRibbonPageGroup1.ItemLinks.Add(Me.ToggleDifferentFirstPageItem1, "A")
        Me.HeaderFooterToolsDesignOptionsRibbonPageGroup1.ItemLinks.Add(Me.ToggleDifferentOddAndEvenPagesItem1, "V")
        Me.HeaderFooterToolsDesignOptionsRibbonPageGroup1.Name = "HeaderFooterToolsDesignOptionsRibbonPageGroup1"
        '
        'HeaderFooterToolsDesignCloseRibbonPageGroup1
        '
        Me.HeaderFooterToolsDesignCloseRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.HeaderFooterToolsDesignCloseRibbonPageGroup1.ItemLinks.Add(Me.ClosePageHeaderFooterItem1, "C")
        Me.HeaderFooterToolsDesignCloseRibbonPageGroup1.Name = "HeaderFooterToolsDesignCloseRibbonPageGroup1"
        '
        'TableToolsRibbonPageCategory1
        '
        Me.TableToolsRibbonPageCategory1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(252, Byte), Integer), CType(CType(233, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.TableToolsRibbonPageCategory1.Appearance.Options.UseBackColor = True
        Me.TableToolsRibbonPageCategory1.Control = Me.RichEditControl1
        Me.TableToolsRibbonPageCategory1.Name = "TableToolsRibbonPageCategory1"
        Me.TableToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.TableDesignRibbonPage1, Me.TableLayoutRibbonPage1})
        '
        'TableDesignRibbonPage1
        '
        Me.TableDesignRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.TableStyleOptionsRibbonPageGroup1, Me.TableStylesRibbonPageGroup1, Me.TableDrawBordersRibbonPageGroup1})
        Me.TableDesignRibbonPage1.Name = "TableDesignRibbonPage1"
        '
        'TableStyleOptionsRibbonPageGroup1
        '
        Me.TableStyleOptionsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.TableStyleOptionsRibbonPageGroup1.ItemLinks.Add(Me.ToggleFirstRowItem1)
        Me.TableStyleOptionsRibbonPageGroup1.ItemLinks.Add(Me.ToggleLastRowItem1)
        Me.TableStyleOptionsRibbonPageGroup1.ItemLinks.Add(Me.ToggleBandedRowsItem1)
        Me.TableStyleOptionsRibbonPageGroup1.ItemLinks.Add(Me.ToggleFirstColumnItem1)
        Me.TableStyleOptionsRibbonPageGroup1.ItemLinks.Add(Me.ToggleLastColumnItem1)
        Me.TableStyleOptionsRibbonPageGroup1.ItemLinks.Add(Me.ToggleBandedColumnsItem1)
        Me.TableStyleOptionsRibbonPageGroup1.Name = "TableStyleOptionsRibbonPageGroup1"
        '
        'TableStylesRibbonPageGroup1
        '
        Me.TableStylesRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.TableStylesRibbonPageGroup1.ItemLinks.Add(Me.GalleryChangeTableStyleItem1)
        Me.TableStylesRibbonPageGroup1.Name = "TableStylesRibbonPageGroup1"
        '
        'TableDrawBordersRibbonPageGroup1
        '
        Me.TableDrawBordersRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.TableDrawBordersRibbonPageGroup1.ItemLinks.Add(Me.ChangeTableBorderLineStyleItem1)
        Me.TableDrawBordersRibbonPageGroup1.ItemLinks.Add(Me.ChangeTableBorderLineWeightItem1)
        Me.TableDrawBordersRibbonPageGroup1.ItemLinks.Add(Me.ChangeTableBorderColorItem1, "C")
        Me.TableDrawBordersRibbonPageGroup1.ItemLinks.Add(Me.ChangeTableBordersItem1, "B")
        Me.TableDrawBordersRibbonPageGroup1.ItemLinks.Add(Me.ChangeTableCellsShadingItem1, "H")
        Me.TableDrawBordersRibbonPageGroup1.Name = "TableDrawBordersRibbonPageGroup1"
        '
        'TableLayoutRibbonPage1
        '
        Me.TableLayoutRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.TableTableRibbonPageGroup1, Me.TableRowsAndColumnsRibbonPageGroup1, Me.TableMergeRibbonPageGroup1, Me.TableCellSizeRibbonPageGroup1, Me.TableAlignmentRibbonPageGroup1})
        Me.TableLayoutRibbonPage1.Name = "TableLayoutRibbonPage1"
        '
        'TableTableRibbonPageGroup1
        '
        Me.TableTableRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.TableTableRibbonPageGroup1.ItemLinks.Add(Me.SelectTableElementsItem1, "K")
        Me.TableTableRibbonPageGroup1.ItemLinks.Add(Me.ToggleShowTableGridLinesItem1, "TG")
        Me.TableTableRibbonPageGroup1.ItemLinks.Add(Me.ShowTablePropertiesFormItem1, "O")
        Me.TableTableRibbonPageGroup1.Name = "TableTableRibbonPageGroup1"
        '
        'TableRowsAndColumnsRibbonPageGroup1
        '
        Me.TableRowsAndColumnsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.TableRowsAndColumnsRibbonPageGroup1.ItemLinks.Add(Me.DeleteTableElementsItem1, "D")
        Me.TableRowsAndColumnsRibbonPageGroup1.ItemLinks.Add(Me.InsertTableRowAboveItem1, "A")
        Me.TableRowsAndColumnsRibbonPageGroup1.ItemLinks.Add(Me.InsertTableRowBelowItem1, "E")
        Me.TableRowsAndColumnsRibbonPageGroup1.ItemLinks.Add(Me.InsertTableColumnToLeftItem1, "L")
        Me.TableRowsAndColumnsRibbonPageGroup1.ItemLinks.Add(Me.InsertTableColumnToRightItem1, "R")
        Me.TableRowsAndColumnsRibbonPageGroup1.Name = "TableRowsAndColumnsRibbonPageGroup1"
        '
        'TableMergeRibbonPageGroup1
        '
        Me.TableMergeRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.TableMergeRibbonPageGroup1.ItemLinks.Add(Me.MergeTableCellsItem1, "M")
        Me.TableMergeRibbonPageGroup1.ItemLinks.Add(Me.ShowSplitTableCellsForm1, "P")
        Me.TableMergeRibbonPageGroup1.ItemLinks.Add(Me.SplitTableItem1, "Q")
        Me.TableMergeRibbonPageGroup1.Name = "TableMergeRibbonPageGroup1"
        '
        'TableCellSizeRibbonPageGroup1
        '
        Me.TableCellSizeRibbonPageGroup1.AllowTextClipping = False
        Me.TableCellSizeRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.TableCellSizeRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableAutoFitItem1, "F")
        Me.TableCellSizeRibbonPageGroup1.Name = "TableCellSizeRibbonPageGroup1"
        '
        'TableAlignmentRibbonPageGroup1
        '
        Me.TableAlignmentRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.TableAlignmentRibbonPageGroup1.ImageOptions.Image = CType(resources.GetObject("TableAlignmentRibbonPageGroup1.ImageOptions.Image"), System.Drawing.Image)
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsTopLeftAlignmentItem1, "TL")
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsMiddleLeftAlignmentItem1, "CL")
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsBottomLeftAlignmentItem1, "BL")
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsTopCenterAlignmentItem1, "TC")
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsMiddleCenterAlignmentItem1, "CC")
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsBottomCenterAlignmentItem1, "BC")
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsTopRightAlignmentItem1, "TR")
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsMiddleRightAlignmentItem1, "CR")
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ToggleTableCellsBottomRightAlignmentItem1, "BR")
        Me.TableAlignmentRibbonPageGroup1.ItemLinks.Add(Me.ShowTableOptionsFormItem1, "N")
        Me.TableAlignmentRibbonPageGroup1.Name = "TableAlignmentRibbonPageGroup1"
        '
        'FloatingPictureToolsRibbonPageCategory1
        '
        Me.FloatingPictureToolsRibbonPageCategory1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(201, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(119, Byte), Integer))
        Me.FloatingPictureToolsRibbonPageCategory1.Appearance.Options.UseBackColor = True
        Me.FloatingPictureToolsRibbonPageCategory1.Control = Me.RichEditControl1
        Me.FloatingPictureToolsRibbonPageCategory1.Name = "FloatingPictureToolsRibbonPageCategory1"
        Me.FloatingPictureToolsRibbonPageCategory1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.FloatingPictureToolsFormatPage1})
        '
        'FloatingPictureToolsFormatPage1
        '
        Me.FloatingPictureToolsFormatPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.FloatingPictureToolsShapeStylesPageGroup1, Me.FloatingPictureToolsArrangePageGroup1})
        Me.FloatingPictureToolsFormatPage1.Name = "FloatingPictureToolsFormatPage1"
        '
        'FloatingPictureToolsShapeStylesPageGroup1
        '
        Me.FloatingPictureToolsShapeStylesPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.FloatingPictureToolsShapeStylesPageGroup1.ItemLinks.Add(Me.ChangeFloatingObjectFillColorItem1)
        Me.FloatingPictureToolsShapeStylesPageGroup1.ItemLinks.Add(Me.ChangeFloatingObjectOutlineColorItem1)
        Me.FloatingPictureToolsShapeStylesPageGroup1.ItemLinks.Add(Me.ChangeFloatingObjectOutlineWeightItem1)
        Me.FloatingPictureToolsShapeStylesPageGroup1.Name = "FloatingPictureToolsShapeStylesPageGroup1"
        '
        'FloatingPictureToolsArrangePageGroup1
        '
        Me.FloatingPictureToolsArrangePageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.FloatingPictureToolsArrangePageGroup1.ItemLinks.Add(Me.ChangeFloatingObjectTextWrapTypeItem1, "TW")
        Me.FloatingPictureToolsArrangePageGroup1.ItemLinks.Add(Me.ChangeFloatingObjectAlignmentItem1, "PO")
        Me.FloatingPictureToolsArrangePageGroup1.ItemLinks.Add(Me.FloatingObjectBringForwardSubItem1, "AF")
        Me.FloatingPictureToolsArrangePageGroup1.ItemLinks.Add(Me.FloatingObjectSendBackwardSubItem1, "AE")
        Me.FloatingPictureToolsArrangePageGroup1.Name = "FloatingPictureToolsArrangePageGroup1"
        '
        'FileRibbonPage1
        '
        Me.FileRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.CommonRibbonPageGroup1, Me.InfoRibbonPageGroup1})
        Me.FileRibbonPage1.Name = "FileRibbonPage1"
        '
        'CommonRibbonPageGroup1
        '
        Me.CommonRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.UndoItem1)
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.RedoItem1)
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.FileSaveItem1, "S")
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.QuickPrintItem1)
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.PrintItem1, "P")
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.PrintPreviewItem1)
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem1)
        Me.CommonRibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem2)
        Me.CommonRibbonPageGroup1.Name = "CommonRibbonPageGroup1"
        '
        'InfoRibbonPageGroup1
        '
        Me.InfoRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.InfoRibbonPageGroup1.ItemLinks.Add(Me.EncryptDocumentItem1)
        Me.InfoRibbonPageGroup1.ItemLinks.Add(Me.ShowDocumentPropertiesFormItem1)
        Me.InfoRibbonPageGroup1.Name = "InfoRibbonPageGroup1"
        '
        'HomeRibbonPage1
        '
        Me.HomeRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.ClipboardRibbonPageGroup1, Me.FontRibbonPageGroup1, Me.ParagraphRibbonPageGroup1, Me.StylesRibbonPageGroup1, Me.EditingRibbonPageGroup1})
        Me.HomeRibbonPage1.Name = "HomeRibbonPage1"
        reduceOperation1.Behavior = DevExpress.XtraBars.Ribbon.ReduceOperationBehavior.UntilAvailable
        reduceOperation1.GroupName = Nothing
        reduceOperation1.ItemLinkIndex = 0
        reduceOperation1.ItemLinksCount = 0
        reduceOperation1.Operation = DevExpress.XtraBars.Ribbon.ReduceOperationType.Gallery
        Me.HomeRibbonPage1.ReduceOperations.Add(reduceOperation1)
        '
        'ClipboardRibbonPageGroup1
        '
        Me.ClipboardRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.ClipboardRibbonPageGroup1.ItemLinks.Add(Me.PasteItem1, "V")
        Me.ClipboardRibbonPageGroup1.ItemLinks.Add(Me.CutItem1, "X")
        Me.ClipboardRibbonPageGroup1.ItemLinks.Add(Me.CopyItem1, "C")
        Me.ClipboardRibbonPageGroup1.ItemLinks.Add(Me.PasteSpecialItem1)
        Me.ClipboardRibbonPageGroup1.ItemLinks.Add(Me.BarCheckItem1)
        Me.ClipboardRibbonPageGroup1.ItemsLayout = DevExpress.XtraBars.Ribbon.RibbonPageGroupItemsLayout.TwoRows
        Me.ClipboardRibbonPageGroup1.Name = "ClipboardRibbonPageGroup1"
        '
        'FontRibbonPageGroup1
        '
        Me.FontRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.FontRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup1)
        Me.FontRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup2)
        Me.FontRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup3)
        Me.FontRibbonPageGroup1.ItemLinks.Add(Me.ChangeTextCaseItem1)
        Me.FontRibbonPageGroup1.ItemLinks.Add(Me.ClearFormattingItem1, "E")
        Me.FontRibbonPageGroup1.Name = "FontRibbonPageGroup1"
        '
        'ParagraphRibbonPageGroup1
        '
        Me.ParagraphRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.ParagraphRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup4)
        Me.ParagraphRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup5)
        Me.ParagraphRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup6)
        Me.ParagraphRibbonPageGroup1.ItemLinks.Add(Me.BarButtonGroup7)
        Me.ParagraphRibbonPageGroup1.Name = "ParagraphRibbonPageGroup1"
        '
        'StylesRibbonPageGroup1
        '
        Me.StylesRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[True]
        Me.StylesRibbonPageGroup1.ImageOptions.Image = CType(resources.GetObject("StylesRibbonPageGroup1.ImageOptions.Image"), System.Drawing.Image)
        Me.StylesRibbonPageGroup1.ItemLinks.Add(Me.GalleryChangeStyleItem1)
        Me.StylesRibbonPageGroup1.Name = "StylesRibbonPageGroup1"
        '
        'EditingRibbonPageGroup1
        '
        Me.EditingRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.EditingRibbonPageGroup1.ItemLinks.Add(Me.FindItem1, "FD")
        Me.EditingRibbonPageGroup1.ItemLinks.Add(Me.ReplaceItem1, "R")
        Me.EditingRibbonPageGroup1.Name = "EditingRibbonPageGroup1"
        '
        'InsertRibbonPage1
        '
        Me.InsertRibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.PagesRibbonPageGroup1, Me.TablesRibbonPageGroup1, Me.IllustrationsRibbonPageGroup1, Me.LinksRibbonPageGroup1, Me.HeaderFooterRibbonPageGroup1, Me.TextRibbonPageGroup1, Me.SymbolsRibbonPageGroup1})
        Me.InsertRibbonPage1.Name = "InsertRibbonPage1"
        '
        'PagesRibbonPageGroup1
        '
        Me.PagesRibbonPageGroup1.AllowTextClipping = False
        Me.PagesRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.PagesRibbonPageGroup1.ItemLinks.Add(Me.InsertPageBreakItem21, "B")
        Me.PagesRibbonPageGroup1.Name = "PagesRibbonPageGroup1"
        '
        'TablesRibbonPageGroup1
        '
        Me.TablesRibbonPageGroup1.AllowTextClipping = False
        Me.TablesRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        Me.TablesRibbonPageGroup1.ItemLinks.Add(Me.InsertTableItem1, "T")
        Me.TablesRibbonPageGroup1.Name = "TablesRibbonPageGroup1"
        '
        'IllustrationsRibbonPageGroup1
        '
        Me.IllustrationsRibbonPageGroup1.CaptionButtonVisible = DevExpress.Utils.DefaultBoolean.[False]
        CType(Me.ChangeTableBordersItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectTableElementsItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeleteTableElementsItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ToggleTableAutoFitItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemFloatingObjectOutlineWeight1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChangeFloatingObjectTextWrapTypeItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChangeFloatingObjectAlignmentItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FloatingObjectBringForwardSubItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FloatingObjectSendBackwardSubItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderFooterToolsRibbonPageCategory1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderFooterToolsRibbonPageCategory1.ResumeLayout(False)
        CType(Me.HeaderFooterToolsDesignRibbonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderFooterToolsDesignNavigationRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderFooterToolsDesignOptionsRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HeaderFooterToolsDesignCloseRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableToolsRibbonPageCategory1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableToolsRibbonPageCategory1.ResumeLayout(False)
        CType(Me.TableDesignRibbonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableStyleOptionsRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableStylesRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableDrawBordersRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableLayoutRibbonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableTableRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableRowsAndColumnsRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableMergeRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableCellSizeRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TableAlignmentRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FloatingPictureToolsRibbonPageCategory1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FloatingPictureToolsRibbonPageCategory1.ResumeLayout(False)
        CType(Me.FloatingPictureToolsFormatPage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FloatingPictureToolsShapeStylesPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FloatingPictureToolsArrangePageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileRibbonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommonRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InfoRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HomeRibbonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClipboardRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FontRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParagraphRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StylesRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EditingRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InsertRibbonPage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PagesRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TablesRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IllustrationsRibbonPageGroup1, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
