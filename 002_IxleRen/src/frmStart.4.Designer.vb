Partial Class frmStart
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents BarButtonItemGARRIBEXVerwaltungDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemGARRIBEXVerwaltungEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemGARRIBEXVerwaltungDateiImport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemGARRIBEXVerwaltungFolderAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemGARRIBEXVerwaltungVorlageAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup17 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItemGARRIBEXVerwaltungExport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup18 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup19 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarSubItemAPKontrolle As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItemAPBearbeiten As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItemGARRIBEXVerwaltungListRowAktiv As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemGARRIBEXVerwaltungListRowDeaktiv As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemAPEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup20 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItemAPAbschliessen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemAPRowEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemAPHistorie As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemAPRefreshList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup21 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItemExport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemFileEmailExport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemGesellschaftenVerwalten As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemUebersicht As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
End Class
