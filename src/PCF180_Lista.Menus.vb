' Handles the menus, navigator bar, grid keys and print panel of a document listing form. Most
' handlers only write shared fields of the form: filters, mPointer, mSeq, mFindInd, mDocTp,
' mStockTp, or mFunction with mGridActive. They then either open a modal dialog and call
' Show_Data, or prepare Grid1 for a row choice. ShowDialog blocks, so any Show_Data call after it
' runs only once the dialog has closed. The fields are always set before the dialog opens, so they
' are already in place while it runs. The grid-action handlers run no action themselves: they only
' record its name in mFunction and raise mGridActive.
Option Strict Off
Option Explicit On
Imports System.ComponentModel
Imports Microsoft.VisualBasic.Compatibility
Partial Public Class PCF180_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs Exit_Query whenever the form starts to close; e.Cancel is not touched here.
    ''' </summary>
    Private Sub PCF180_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

        'REVISTO
        Exit_Query()

    End Sub
    ''' <summary>
    ''' Declared As nothing under Option Strict Off, so it returns Object; with no Return it yields
    ''' Nothing. Callers get their effect only from the tooltip it attaches to Grid1.
    ''' </summary>
    Public Function xSetTooltips()

        'REVISTO
        Dim Msg_001 As Object = "Click the right mouse button or press the / key to view a menu of available options."

        ToolTip1.SetToolTip(Me.Grid1, Msg_001)

    End Function

    ''' <summary>
    ''' Handles a group expanding in eBar. Every group resets mPointer to 0 and mLast to "180", and
    ''' stores its caption in mGrupo. The caption then picks which filter to reset to "All" and, for
    ''' Invoicing, Received and Receivables, which name goes into m_next_prg. A caption that matches
    ''' no branch changes only those three fields.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand

        'REVISTO
        mGrupo = oGroup.Text
        mPointer = 0
        mLast = "180"

        If mGrupo = "Invoicing" Then
            mInvFilter = "All"
            m_next_prg = "PCF180"

        ElseIf mGrupo = "Client Orders" Then
            mEncFilter = "All"
            ' Client Orders, Quotations and the supplier-side groups below each open a
            ' PCFXXX_Not_Implemented_Yet dialog modally. Purchases, Supplier Orders, Payments and
            ' Payables all reset the same mForFilter.
            Dim _PCFXXX_Not_Implemented_Yet As New PCFXXX_Not_Implemented_Yet
            _PCFXXX_Not_Implemented_Yet.ShowDialog()

        ElseIf mGrupo = "Quotations" Then
            mOrcFilter = "All"
            Dim _PCFXXX_Not_Implemented_Yet As New PCFXXX_Not_Implemented_Yet
            _PCFXXX_Not_Implemented_Yet.ShowDialog()

        ElseIf mGrupo = "Received" Then
            mRecFilter = "All"
            m_next_prg = "PCF580"

        ElseIf mGrupo = "Receivables" Then
            mCRFilter = "All"
            m_next_prg = "PCF590"

        ElseIf mGrupo = "Purchases" Then
            Dim _PCFXXX_Not_Implemented_Yet As New PCFXXX_Not_Implemented_Yet
            _PCFXXX_Not_Implemented_Yet.ShowDialog()
            mForFilter = "All"

        ElseIf mGrupo = "Supplier Orders" Then
            Dim _PCFXXX_Not_Implemented_Yet As New PCFXXX_Not_Implemented_Yet
            _PCFXXX_Not_Implemented_Yet.ShowDialog()
            mForFilter = "All"

        ElseIf mGrupo = "Payments" Then
            Dim _PCFXXX_Not_Implemented_Yet As New PCFXXX_Not_Implemented_Yet
            _PCFXXX_Not_Implemented_Yet.ShowDialog()
            mForFilter = "All"

        ElseIf mGrupo = "Payables" Then
            Dim _PCFXXX_Not_Implemented_Yet As New PCFXXX_Not_Implemented_Yet
            _PCFXXX_Not_Implemented_Yet.ShowDialog()
            mForFilter = "All"

        ElseIf mGrupo = "Banks" Then
            Dim _PCFXXX_Not_Implemented_Yet As New PCFXXX_Not_Implemented_Yet
            _PCFXXX_Not_Implemented_Yet.ShowDialog()
            mBAFilter = "All"

        End If

    End Sub
    ''' <summary>
    ''' Maps the clicked node caption to a short code in mInvFilter, then redraws. For example,
    ''' "Credit Notes" gives "NC" and "Shipping Documents" gives "GR". An unmatched caption keeps
    ''' the previous filter but still resets mPointer and calls Show_Data.
    ''' </summary>
    Private Sub eBar_NodeMouseClick(ByVal e As System.EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick

        'REVISTO
        Dim sNodo = oNode.Text
        mPointer = 0

        If sNodo = "All" Then
            mInvFilter = "All"

        ElseIf sNodo = "Invoices" Then
            mInvFilter = "Inv"

        ElseIf sNodo = "Shipping Documents" Then
            mInvFilter = "GR"

        ElseIf sNodo = "Cash Sales" Then
            mInvFilter = "VD"

        ElseIf sNodo = "Credit Notes" Then
            mInvFilter = "NC"

        ElseIf sNodo = "Debit Notes" Then
            mInvFilter = "ND"

        ElseIf sNodo = "Proforma Invoices" Then
            mInvFilter = "FP"

        ElseIf sNodo = "Transport Document" Then
            mInvFilter = "GT"

        End If

        Call Show_Data()

    End Sub

    ''' <summary>
    ''' Puts the focus back on Grid1 each time the form becomes active, for example after any modal
    ''' dialog it opened has closed, so the key handler below receives keystrokes.
    ''' </summary>
    Private Sub PCF180_Lista_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated


        'REVISTO
        Grid1.Focus()

    End Sub

    ''' <summary>
    ''' Hides the print options panel without printing.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click

        'REVISTO
        NicePanel1.Visible = False

    End Sub


    ''' <summary>
    ''' Reads the print options. If neither format button is checked, mFormatoInvoice keeps whatever
    ''' value it had before.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        'REVISTO

        If rbFormat1.Checked = True Then
            mFormatoInvoice = "1"
        ElseIf rbFormat2.Checked = True Then
            mFormatoInvoice = "2"
        End If

        ' The copies count is passed as the raw text of sCopyes, together with the two checkbox
        ' states for GR printing and printing without values.
        xPrintDoc(mFormatoInvoice, Me.sCopyes.Text, Me.cbPrintGR.Checked, Me.cbSemValores.Checked)

        NicePanel1.Visible = False

    End Sub
    ''' <summary>
    ''' PageUp and PageDown are passed to Page_Up and Page_Down. Up and Down wrap around the visible
    ''' rows.
    ''' </summary>
    Private Sub Grid1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Grid1.KeyDown

        'REVISTO

        If (e.KeyCode = Keys.PageUp) Then
            Call Page_Up()

        ElseIf (e.KeyCode = Keys.PageDown) Then
            Call Page_Down()

        ElseIf (e.KeyCode = Keys.Up) Then
            ' For example, with TopRow 1 and BottomRow 20, pressing Up on row 1 moves to row 20.
            If Grid1.Row = Grid1.TopRow Then
                Grid1.Row = Grid1.BottomRow
                Exit Sub
            End If

        ElseIf (e.KeyCode = Keys.Down) Then
            ' Down on the bottom visible row jumps to row 0, not to TopRow. e.Handled is not set,
            ' so the grid still gets the key afterwards.
            If Grid1.Row = Grid1.BottomRow Then
                Grid1.Row = 0
                Exit Sub
            End If

        End If

    End Sub

    ''' <summary>
    ''' Each Add handler follows the same pattern: set mDocTp and mStockTp, zero mPointer1, open the
    ''' entry form modally, then redraw the list. The handlers differ only in the two codes; here
    ''' they are "F" and "S".
    ''' </summary>
    Private Sub mxAddFact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxAddFact.Click

        'REVISTO
        ' Open form to insert a new Doc
        mDocTp = "F"
        mStockTp = "S"
        mPointer1 = 0

        Dim _PCF111 As New PCF111
        _PCF111.ShowDialog()

        Call Show_Data()

    End Sub

    Private Sub mxAddGR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxAddGR.Click

        'REVISTO
        ' Open form to insert a new Doc
        mDocTp = "G"
        mStockTp = "N"
        mPointer1 = 0

        Dim _PCF111 As New PCF111
        _PCF111.ShowDialog()

        Call Show_Data()

    End Sub

    ''' <summary>
    ''' Two handlers create type "C" documents. They differ only in mStockTp: "S" here and "N" in
    ''' mxAddNCPre_Click.
    ''' </summary>
    Private Sub mxAddNCDev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxAddNCDev.Click

        'REVISTO
        ' Open form to insert a new Doc
        mDocTp = "C"
        mStockTp = "S"
        mPointer1 = 0

        Dim _PCF111 As New PCF111
        _PCF111.ShowDialog()

        Call Show_Data()

    End Sub

    Private Sub mxAddNCPre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxAddNCPre.Click

        'REVISTO
        ' Open form to insert a new Doc
        mDocTp = "C"
        mStockTp = "N"
        mPointer1 = 0

        Dim _PCF111 As New PCF111
        _PCF111.ShowDialog()

        Call Show_Data()

    End Sub

    Private Sub mxAddND_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxAddND.Click

        'REVISTO
        ' Open form to insert a new Doc
        mDocTp = "D"
        mStockTp = "N"
        mPointer1 = 0

        Dim _PCF111 As New PCF111
        _PCF111.ShowDialog()

        Call Show_Data()

    End Sub

    Private Sub mxAddFP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'REVISTO
        ' Open form to insert a new Doc
        mDocTp = "P"
        mStockTp = "N"
        mPointer1 = 0

        Dim _PCF111 As New PCF111
        _PCF111.ShowDialog()

        Call Show_Data()

    End Sub

    ''' <summary>
    ''' Unlike the other Add handlers, this one opens pcf110 instead of PCF111. Before that it
    ''' presets mCliCode to "99999999", clears mCliName and uses document type "$".
    ''' </summary>
    Private Sub mxAddVD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxAddVD.Click

        'REVISTO
        ' Open form to insert a new Doc
        mCliCode = "99999999"
        mCliName = ""
        mDocTp = "$"
        mStockTp = "S"
        mPointer1 = 0

        Dim _pcf110 As New pcf110
        _pcf110.ShowDialog()

        Call Show_Data()

    End Sub
    Private Sub mxAddGT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'REVISTO
        ' Open form to insert a new Doc
        mDocTp = "T"
        mStockTp = "N"
        mPointer1 = 0

        Dim _PCF111 As New PCF111
        _PCF111.ShowDialog()

        Call Show_Data()

    End Sub

    ''' <summary>
    ''' The two handlers opening PCF130_New_From_de set no shared field and do not call Show_Data
    ''' afterwards, so the list is not redrawn when the dialog closes.
    ''' </summary>
    Private Sub mxAddFromGR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxAddFromGR.Click

        'REVISTO
        Dim _PCF130_New_From_de As New PCF130_New_From_de
        _PCF130_New_From_de.ShowDialog()

    End Sub

    Private Sub mxAddFromEnc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxAddFromEnc.Click

        'REVISTO
        Dim _PCF130_New_From_de As New PCF130_New_From_de
        _PCF130_New_From_de.ShowDialog()

    End Sub

    ''' <summary>
    ''' Shows a message box in Critical style first. Only after the user dismisses it are mCallFrom
    ''' and mFunction set for the copy dialog. The list is not redrawn afterwards.
    ''' </summary>
    Private Sub mxAddFromOrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxAddFromOrc.Click

        'REVISTO
        MsgBox("Create an Invoice or Shipping Document from a Quotation", MsgBoxStyle.Critical)
        mCallFrom = "Create"
        mFunction = "ORC"

        Dim _PCF132_Copy_Orçamento As New PCF132_Copy_Orçamento
        _PCF132_Copy_Orçamento.ShowDialog()

    End Sub

    ''' <summary>
    ''' Grid action handler. Makes the current row stand out: highlight always on, a solid focus
    ''' rectangle and a dark sea green focus colour. It then records "View Header" in mFunction and
    ''' raises mGridActive. Nothing else happens here; the header is not opened by this handler.
    ''' </summary>
    Private Sub mxHeader_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxHeader.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "View Header"
        mGridActive = True

    End Sub

    Private Sub mxDetails_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxDetails.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "View Items"
        mGridActive = True

    End Sub

    Private Sub mxPrintFct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintFct.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "Print Fact"
        mGridActive = True


    End Sub
    ''' <summary>
    ''' Opens the series print dialog directly, without changing the grid or any shared field.
    ''' </summary>
    Private Sub mxPrintSerie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintSerie.Click

        'REVISTO
        Dim _PCF129_Imprime_Serie_Invoices As New PCF129_Imprime_Serie_Invoices
        _PCF129_Imprime_Serie_Invoices.ShowDialog()

    End Sub

    Private Sub mxPrintBarrasG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintBarrasG.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "Print Barras G"
        mGridActive = True


    End Sub

    Private Sub mxPrintBarrasP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintBarrasP.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "Print Barras P"
        mGridActive = True


    End Sub
    Private Sub mxPrintConteudo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPrintConteudo.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "Print Conteudo"
        mGridActive = True


    End Sub

    Private Sub mxReabre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxReabre.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "Reopen"
        mGridActive = True


    End Sub

    Private Sub mxFecha_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxFecha.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "Close"
        mGridActive = True


    End Sub

    Private Sub mxModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxModify.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "Modify"
        mGridActive = True


    End Sub

    Private Sub mxGraVen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxGraVen.Click

        'REVISTO

        Dim _PCFGRA_182_Total_Invoices As New PCFGRA_182_Total_Invoices
        _PCFGRA_182_Total_Invoices.ShowDialog()

    End Sub

    Private Sub mxTotVen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxTotVen.Click

        'REVISTO
        Dim _PCFGRA_181_Total_Sales As New PCFGRA_181_Total_Sales
        _PCFGRA_181_Total_Sales.ShowDialog()

    End Sub

    ''' <summary>
    ''' Number and date searches share PCFL84_Pesquisa and differ only by mFindInd ("Num" or
    ''' "Date"). Each search resets mInvFilter to "All" before the dialog opens and redraws the list
    ''' after it closes.
    ''' </summary>
    Private Sub mxFindNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxFindNum.Click

        'REVISTO
        mFindInd = "Num"
        mInvFilter = "All"

        Dim _PCFL84_Pesquisa As New PCFL84_Pesquisa
        _PCFL84_Pesquisa.ShowDialog()

        Call Show_Data()


    End Sub

    Private Sub mxFindCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxFindCli.Click

        'REVISTO
        mFindInd = "Cli"
        mInvFilter = "All"

        Dim _PCFL85_Pesquisa_Cliente As New PCFL85_Pesquisa_Cliente
        _PCFL85_Pesquisa_Cliente.ShowDialog()

        Call Show_Data()

    End Sub

    Private Sub mxFindDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxFindDate.Click

        'REVISTO
        mFindInd = "Date"
        mInvFilter = "All"

        Dim _PCFL84_Pesquisa As New PCFL84_Pesquisa
        _PCFL84_Pesquisa.ShowDialog()

        Call Show_Data()

    End Sub

    ''' <summary>
    ''' Sort order codes used by these three handlers: 1 for date, 2 for number, 3 for client.
    ''' mPointer is zeroed before the redraw, as happens when a filter changes.
    ''' </summary>
    Private Sub mxSeqNum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxSeqNum.Click

        'REVISTO
        mSeq = 2
        mPointer = 0

        Call Show_Data()

    End Sub

    Private Sub mxSeqCli_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxSeqCli.Click

        'REVISTO
        mSeq = 3
        mPointer = 0

        Call Show_Data()

    End Sub

    Private Sub mxSeqDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxSeqDate.Click

        'REVISTO
        mSeq = 1
        mPointer = 0

        Call Show_Data()

    End Sub
    Private Sub mxRecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxRecalc.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "Recalc"
        mGridActive = True


    End Sub

    Private Sub mxContaCorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxContaCorr.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "Account"
        mGridActive = True

    End Sub

    ''' <summary>
    ''' Same effect as mxHeader_Click, reached from another menu item.
    ''' </summary>
    Private Sub MenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem6.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "View Header"
        mGridActive = True

    End Sub

    ''' <summary>
    ''' Same effect as mxDetails_Click, reached from another menu item.
    ''' </summary>
    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "View Items"
        mGridActive = True

    End Sub


    ''' <summary>
    ''' The three handlers ending in 2 repeat mxFindCli, mxFindNum and mxFindDate exactly, for a
    ''' second menu.
    ''' </summary>
    Private Sub miFindCli2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindCli2.Click

        'REVISTO
        mFindInd = "Cli"
        mInvFilter = "All"

        Dim _PCFL85_Pesquisa_Cliente As New PCFL85_Pesquisa_Cliente
        _PCFL85_Pesquisa_Cliente.ShowDialog()

        Call Show_Data()

    End Sub

    Private Sub miFindEnc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindEnc2.Click

        'REVISTO
        mFindInd = "Num"
        mInvFilter = "All"

        Dim _PCFL84_Pesquisa As New PCFL84_Pesquisa
        _PCFL84_Pesquisa.ShowDialog()

        Call Show_Data()

    End Sub

    Private Sub miFindDate2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindDate2.Click

        'REVISTO
        mFindInd = "Date"
        mInvFilter = "All"

        Dim _PCFL84_Pesquisa As New PCFL84_Pesquisa
        _PCFL84_Pesquisa.ShowDialog()

        Call Show_Data()

    End Sub

    Private Sub mxGenerica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxGenerica.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "Generic"
        mGridActive = True

    End Sub

    Private Sub mxNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxNotes.Click
        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "Notes"
        mGridActive = True

    End Sub


    Private Sub mxPayment_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxPayment.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "Payment"
        mGridActive = True


    End Sub


    Private Sub mxDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxDelete.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "Delete"
        mGridActive = True


    End Sub

    Private Sub mxAnula_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxAnula.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "Anula"
        mGridActive = True


    End Sub

    Private Sub mxHash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "Hash"
        mGridActive = True


    End Sub

    Private Sub mxCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mxCopy.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "Copy"
        mGridActive = True

    End Sub

    ''' <summary>
    ''' Records the same "Copy" action as mxCopy_Click.
    ''' </summary>
    Private Sub AnotherInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AnotherInvoiceToolStripMenuItem.Click

        'REVISTO

        With Grid1
            .HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
            .FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Solid
            .Styles.Focus.BackColor = Color.DarkSeaGreen
        End With

        mFunction = "Copy"
        mGridActive = True

    End Sub

    ''' <summary>
    ''' When format 1 becomes selected, shows the first ImageList1 image as the preview. The event
    ''' also fires on uncheck, which the If ignores.
    ''' </summary>
    Private Sub rbFormat1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbFormat1.CheckedChanged

        'REVISTO

        If rbFormat1.Checked Then
            PictureBox1.Image = ImageList1.Images(0)
        End If

    End Sub

    Private Sub rbFormat2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbFormat2.CheckedChanged

        'REVISTO

        If rbFormat2.Checked Then
            PictureBox1.Image = ImageList1.Images(0)
        End If

    End Sub

End Class
