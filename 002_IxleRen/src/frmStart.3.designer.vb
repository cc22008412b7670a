Partial Class frmStart
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents BarButtonItemBearbeitung As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemKontrolle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemWiederauflage As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageCategoryArbeitsplatz As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents RibbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItemVorlagenEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageCategoryRolle As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents RibbonPageRolleBearbeiten As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup9 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItemDashboardBZ As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemLizenzverwaltung As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemVorlagenAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemVorlagenDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageVorlageBearbeiten As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageCategoryVorlage As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents BarButtonItemVorlageEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemVorlageAktiv As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemVorlageDeaktivieren As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemVorlageOpen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItemVorlageKopie As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemLogin As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemLogout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageAnmeldung As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents LabelALTAREN As System.Windows.Forms.Label
    Friend WithEvents LabelGARRIBEX As System.Windows.Forms.Label
    Friend WithEvents BarButtonItemRefreshList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItemGARRIBEXVerwaltungOpen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPageCategoryGARRIBEXDatenBearbeiten As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents RibbonPageGARRIBEXVorlageBearbeiten As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup15 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup16 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItemGARRIBEXVerwaltungListRowEdit As DevExpress.XtraBars.BarButtonItem
End Class
