' Declares the state of a ribbon-style main window: one field for each view it can show, lists of
' open Word, Excel and PDF windows, and the signed-in user and unit, which are Shared so all code
' reads one value.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.Threading
Imports DevExpress.XtraEditors.Mask.Design
Imports DevExpress.XtraEditors.Popup
Imports DevExpress.XtraRichEdit.API.Native

Partial Public Class frmStart
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Dim neuerthread As Thread
    ''' <summary>
    ''' Each view field stays Nothing until assigned, so code that reads one must handle an
    ''' unassigned view.
    ''' </summary>
    Dim AnzeigeListeIxleRen As UCIxleRen
    Dim StammdatenFormular As frmStammdaten
    Dim AnzeigeListeBenutzer As UCBenutzerListe
    Dim AnzeigeListeGesellschaften As UCGesellschaftenListe
    Dim AnzeigeArbeitsplatzUebersicht As UCArbeitsplatzUebersicht
    Dim AnzeigeListeIxleRen_Edit As UCIxleRen_EDIT
    Dim AnzeigeServerEinstellungen As frmServer
    Dim AnzeigeListeGARRIBEXBearbeiten As UCTCMSEdit
    Dim AnzeigeListeIxleRenAnlageA As UCAnlageA
    Dim AnzeigeListeIxleRenAnlageB As UCAnlageB
    Dim AnzeigeListeGARRIBEXArbeitsplatz As UCTCMSArbeitsplatz
    Dim AnzeigeListeGARRIBEXRolle As UCTCMSRolleListe
    Dim AnzeigeListeArbeitsplatzZuordnen As UCArbeitshilfeZuordnen
    Dim AnzeigeListeIxleRenBearbeiten As UCIxleRenEdit
    Dim AnzeigeDashboardBearbeitungsstand As UCDashboardBearbeitungsstand
    Dim AnzeigeVorlagen As UCVorlagen

    ''' <summary>
    ''' These lists are Nothing until constructed, and being Public they can be changed from outside
    ''' the form.
    ''' </summary>
    Public myOpenWord As List(Of FrmWord)
    Public myOpenExcel As List(Of FrmExcel)
    Public myOpenPDF As List(Of FrmPDF)

    ''' <summary>
    ''' Shared, so one value serves the whole application rather than each form instance.
    ''' </summary>
    Public Shared angemeldeterBenutzer As Benutzer

    Public Shared angemeldeteEinheit As Einheit

    ''' <summary>
    ''' WithEvents lets Handles clauses on this form receive the process's events, such as Exited.
    ''' </summary>
    Friend WithEvents myPDFEvent As Process

    ''' <summary>
    ''' Holds designer-created components so they can be disposed with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelRALRETECDODOS As System.Windows.Forms.Label

End Class
