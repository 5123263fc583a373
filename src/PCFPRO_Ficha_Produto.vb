' Declares a form for one product record: a tab control with two tab pages, many ActiveX edit
' boxes and one ActiveX combo box, two buttons, a save dialog and an open dialog, numbered labels,
' and four private fields of per-form state. Every control field is declared WithEvents, so
' methods of the class can bind to the controls' events with Handles clauses, and those bindings
' follow the field when a different control is stored in it. The private fields keep a text path,
' a text value, a numeric ID and a 32-bit handle alongside the controls for as long as the form
' instance lives.
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms

Partial Public Class PCFPRO_Ficha_Produto
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents makes the field raise the events of whichever control it currently holds;
    ''' assigning a new instance moves any Handles-bound methods from the old control to the new
    ''' one. Friend access lets other code in the same assembly read and set these controls
    ''' directly.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents UltraPage2 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    Friend WithEvents PFicha As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents PNotas As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents sProduct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRef As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sBarras As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRefGen As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sWarn As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents btnConnect As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnSavePic As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents sStkAct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sStkOut As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sStkIn As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sStkIni As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEPmc As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPmcDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sLastClo As AxPOWEREDITLib.AxPowerEdit
    ''' <summary>
    ''' Keeping both file dialogs as fields means each instance is reused on every showing, so
    ''' properties such as FileName and the current filter keep their last values between uses
    ''' unless they are reset first.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents sPMCInit As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents sStkVal As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sStkValAct As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sOrder As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVMin As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sStkMin As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCompraMin As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents sUn As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents sStkVirtual As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEncFor As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEncCli As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents sPrcMin As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen6E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen5E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen4E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen3E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen2E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sVen1E As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label

    ''' <summary>
    ''' Both string fields start as Nothing rather than an empty string, so any comparison or
    ''' concatenation done before they are assigned must allow for Nothing.
    ''' </summary>
    Private mImageFile As String
    Private mOrigNotes As String
    ''' <summary>
    ''' As a Double, this ID stays exact for whole numbers only up to 2^53 (9,007,199,254,740,992);
    ''' beyond that, neighbouring integers can round to the same value and compare as equal.
    ''' </summary>
    Private nImageID As Double
    ''' <summary>
    ''' The handle is held in 32 bits, and like nImageID it starts at zero until something assigns
    ''' it.
    ''' </summary>
    Private nNativeImageHandle As Int32

End Class
