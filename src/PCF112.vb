Imports VB = Microsoft.VisualBasic
Partial Public Class PCF112
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents is what lets Handles clauses in this class bind to these controls. Assigning a
    ''' different instance to one of these fields moves its handlers to the new control, and
    ''' assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents btnSave As Infragistics.Win.Misc.UltraButton
    ''' <summary>
    ''' btnPrev and btnNext are Infragistics UltraButton fields like btnSave. Because they are
    ''' WithEvents, a Click handler for each can be attached with a Handles clause in any part of
    ''' this partial class, with no AddHandler call needed.
    ''' </summary>
    Friend WithEvents btnPrev As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnNext As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnItems As Infragistics.Win.Misc.UltraButton
    ''' <summary>
    ''' Grid2 is an Infragistics UltraGrid. The field holds only the control reference; the rows and
    ''' columns it shows depend on the data source or layout assigned to it.
    ''' </summary>
    Friend WithEvents Grid2 As Infragistics.Win.UltraWinGrid.UltraGrid
    ''' <summary>
    ''' The AxPOWEREDITLib and AxPOWERCOMBOLib types are Windows Forms wrappers around ActiveX
    ''' controls. Their properties and events are reached through the wrapper, and the underlying
    ''' ActiveX control exists only once the wrapper's window handle has been created.
    ''' </summary>
    Friend WithEvents sEntregaPtlNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaPostal As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaCountry As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaCity As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaAddr2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sEntregaAddr1 As AxPOWEREDITLib.AxPowerEdit
    ''' <summary>
    ''' The numbered LabelN fields sit alongside named ones such as lblRef and lblVend. Friend
    ''' access lets any code in the same assembly reach each of these fields, not only this form.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents sObs3 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sObs2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sObs1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label17 As System.Windows.Forms.Label
    ''' <summary>
    ''' ToolTip1 is a component rather than a control, so it has no place on the form surface. Tip
    ''' text is tied to individual controls through its SetToolTip method.
    ''' </summary>
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents sDownX As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDown As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' sStocks is an Infragistics UltraOptionSet, which presents a group of items and reports the
    ''' selected one. Its type differs from the AxPowerEdit inputs around it, so it is read and set
    ''' through the UltraOptionSet API.
    ''' </summary>
    Friend WithEvents sStocks As Infragistics.Win.UltraWinEditors.UltraOptionSet
    ''' <summary>
    ''' sVend, sMethod and sClass are AxPowerCombo wrappers, as are sDept and sLocal further down,
    ''' while most other inputs are AxPowerEdit. The two wrapper types expose different properties
    ''' and events, so code written against one cannot be pointed at the other without changes.
    ''' </summary>
    Friend WithEvents sVend As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sMethod As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sClass As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents sPrazo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sDate As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sRef As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblPaymt As System.Windows.Forms.Label
    Friend WithEvents lblRef As System.Windows.Forms.Label
    Friend WithEvents lblCond As System.Windows.Forms.Label
    Friend WithEvents lblVend As System.Windows.Forms.Label
    Friend WithEvents lblEncDt As System.Windows.Forms.Label
    Friend WithEvents sDept As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' GroupBox1 and GroupBox3 are containers. A control placed inside one has it as Parent, so the
    ''' control's Location is relative to the box, and moving or hiding the box moves or hides its
    ''' contents.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents sCargHr As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents sTransp As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCargDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents sContact As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPrevDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents sRecvdDt As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents sAtrazo As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents sRecvd As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents sMissing As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents sTotSem As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents sLucro As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents sTotCom As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents sTotIva As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents sTotCus As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label39 As System.Windows.Forms.Label
    ''' <summary>
    ''' NicePanel1, NicePanel2, NicePanel3 and NicePanel5 are third-party panel containers. As with
    ''' the group boxes, child controls follow their panel's position and visibility.
    ''' </summary>
    Friend WithEvents NicePanel1 As PureComponents.NicePanel.NicePanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents sPhone As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sSin As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblContrib As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents sCountry As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblCliPostal As System.Windows.Forms.Label
    Friend WithEvents sCity As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAddr2 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPtlNm As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sAddr1 As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sPostal As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sName As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents sEmail As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents sFax As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents lblCliCity As System.Windows.Forms.Label
    Friend WithEvents lblCliCountry As System.Windows.Forms.Label
    Friend WithEvents sMovel As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents NicePanel2 As PureComponents.NicePanel.NicePanel
    ''' <summary>
    ''' UltraTabControl1 works with one shared-controls page and the five UltraTabPageControl fields
    ''' declared below it. A control parented to one of those page controls shows only while that
    ''' tab is selected.
    ''' </summary>
    Friend WithEvents UltraTabControl1 As Infragistics.Win.UltraWinTabControl.UltraTabControl
    ''' <summary>
    ''' Controls placed on UltraTabSharedControlsPage1 appear on every tab of UltraTabControl1
    ''' rather than on a single one.
    ''' </summary>
    Friend WithEvents UltraTabSharedControlsPage1 As Infragistics.Win.UltraWinTabControl.UltraTabSharedControlsPage
    Friend WithEvents UltraTabPageControl1 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl2 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl3 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl4 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraTabPageControl5 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents NicePanel3 As PureComponents.NicePanel.NicePanel
    Friend WithEvents btnCliObs As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sPlafond As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents NicePanel5 As PureComponents.NicePanel.NicePanel
    ''' <summary>
    ''' Margem, TotComIva, Lucro, TotLiq, Iva and Custo are Infragistics UltraLabel fields, not
    ''' System.Windows.Forms.Label ones. Their text and appearance are therefore set through the
    ''' UltraLabel API.
    ''' </summary>
    Friend WithEvents Margem As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TotComIva As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Lucro As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents TotLiq As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Iva As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Custo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents sLocCarg As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sLocDecarg As AxPOWEREDITLib.AxPowerEdit
    ''' <summary>
    ''' btnReturn and btnPrint round out the UltraButton fields, along with btnSave, btnPrev,
    ''' btnNext, btnItems, btnCliObs, btnSede and btnLocais. Renaming any of these fields means
    ''' updating every Handles clause that names it, or the project no longer compiles.
    ''' </summary>
    Friend WithEvents btnReturn As Infragistics.Win.Misc.UltraButton
    Friend WithEvents btnPrint As Infragistics.Win.Misc.UltraButton
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents sNumber As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents sCompany As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents sGroup As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSede As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sEntregaLocal As AxPOWEREDITLib.AxPowerEdit
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents btnLocais As Infragistics.Win.Misc.UltraButton
    Friend WithEvents sLocal As AxPOWERCOMBOLib.AxPowerCombo
    Friend WithEvents lblCliAddr As System.Windows.Forms.Label
    ''' <summary>
    ''' Chart1 is a Dundas chart control. The field holds only the control; what it plots depends on
    ''' the series and points added to it.
    ''' </summary>
    Friend WithEvents Chart1 As Dundas.Charting.WinControl.Chart
    Friend WithEvents sPlafInt As AxPOWEREDITLib.AxPowerEdit
    ''' <summary>
    ''' Label55 is the last control field. The two fields after it are plain String state without
    ''' WithEvents, so no Handles clause can bind to them.
    ''' </summary>
    Friend WithEvents Label55 As System.Windows.Forms.Label

    ''' <summary>
    ''' mStocksOriginal starts as Nothing, not as an empty string. VB's = comparison treats Nothing
    ''' like an empty string, but calling a String member on it before assignment throws
    ''' NullReferenceException.
    ''' </summary>
    Dim mStocksOriginal As String
    ''' <summary>
    ''' mStk has the same default as mStocksOriginal: Nothing until assigned, with the same
    ''' difference between = comparison and member calls.
    ''' </summary>
    Dim mStk As String

End Class
