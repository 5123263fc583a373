' Holds the menu, navigation-bar and search handlers of the quotation list form, plus a routine
' that copies the photos of the current quotation's products into an Access table. Most menu items
' do no work when clicked: they style Grid1 for row picking, store an operation code in mFunction
' and set mGridActive. Navigation and filter handlers set shared filter fields, reset mPointer
' and, except on group expand, call Show_Data to redraw. xExtraiDados reads item and product
' tables through the sx_ calls and writes one row per product with an existing photo into the
' Produtos table of the file named by w_file.
Imports System.Data.OleDb
Imports Apollo.ApolloAPI
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports C1.Win.C1FlexGrid.Util.Fields
Imports System.IO
Imports Infragistics.Excel
Imports FarPoint.Excel
Imports System.Math
Imports System.Data.SqlClient
Imports System.DirectoryServices
Partial Public Class PCFK80_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Has no return value; the outcome is the message box and mResult, which is "1" when at least
    ''' one row was written and "0" otherwise. For each qualifying product it refills the whole
    ''' Produtos table into a new DataSet, appends one row and calls Update, so the rows are written
    ''' one at a time as the scan goes.
    ''' </summary>
    Function xExtraiDados()
        Dim reg, nr_reg, mImagem, mName, mAreaIte, mAreaPro As Object
        Dim mPreco01, mPreco02, mPreco03, mPreco04, mPreco05, mPreco06 As Object
        Dim mFotoProduto() As Byte
        Dim S, mReg As String
        ' SELECT * gives the command builder the table's full schema, from which it derives the
        ' INSERT that da.Update runs for each added row.
        S = ("SELECT * FROM Produtos")
        Dim conn As New OleDbConnection
        ' Uses the Jet 4.0 provider, so w_file must be an Access database file that Jet can open;
        ' connectionString is a shared field, not a local.
        connectionString = "Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & w_file

        conn.ConnectionString = connectionString
        If conn.State <> ConnectionState.Open Then
            conn.Open()
        End If

        ' The Try begins after conn.Open, so an error while opening the database escapes before
        ' any table is opened and before the Finally exists.
        Try
        mResult = 0
        ' Each table gets its order right after it is opened and before the next one is opened:
        ' PCFITE1 for items, PCFPRO1 for products.
        mAreaIte = xUse(fPcfIte, "SHARE")
        sx_SetOrder(sx_TagArea("PCFITE1"))

        mAreaPro = xUse(fPcfPro, "SHARE")
        sx_SetOrder(sx_TagArea("PCFPRO1"))

        ' The items area is selected explicitly before seeking the quotation number, because
        ' opening the products table came last.
        sx_Select(mAreaIte)
        sx_Seek(mNumber)
        reg = 0

        ' The scan starts at the first item found for mNumber and stops when I_ORCAM changes or
        ' the table ends, so it only sees every item if items of one quotation sit next to each
        ' other in the PCFITE1 order.
        Do While sx_GetString("I_ORCAM") = mNumber And sx_Eof = 0
            mReg = sx_GetString("I_PRODUCT")
            sx_Select(mAreaPro)
            sx_Seek(mReg)
            If sx_Eof = 0 Then
                mImagem = sx_GetString("P_PHOTO")
                ' Only products found and with a photo file that exists are counted and copied.
                ' Items whose product is missing or has no photo are passed over silently.
                If Trim(mImagem) <> "" AndAlso File.Exists(Trim(mImagem)) Then
                    reg = reg + 1
                    mProduct = sx_GetString("P_PRODUCT")
                    mName = sx_GetString("P_NAME")
                    ' The photo path is read again and trimmed so it matches the path that
                    ' File.Exists just checked.
                    mImagem = Trim(sx_GetString("P_PHOTO"))
                    mPreco01 = sx_GetDouble("P_VEN1E")
                    mPreco02 = sx_GetDouble("P_VEN2E")
                    mPreco03 = sx_GetDouble("P_VEN3E")
                    mPreco04 = sx_GetDouble("P_VEN4E")
                    mPreco05 = sx_GetDouble("P_VEN5E")
                    mPreco06 = sx_GetDouble("P_VEN6E")

                    Dim fs As New FileStream(mImagem, FileMode.Open, FileAccess.Read)

                    ' The upper bound is Length minus one, so a 2048 byte file gives indices 0 to
                    ' 2047; a zero-length file gives an empty array.
                    ReDim mFotoProduto(fs.Length - 1)

                    Dim bytesRead As Integer = fs.Read(mFotoProduto, 0, Convert.ToInt32(fs.Length))
                    fs.Close()

                    ' The columns Codigo, Name, Descr and Foto must exist in Produtos; Update only
                    ' sends rows in the Added state, so the rows loaded by Fill are left as they
                    ' are.
                    Dim da As New OleDbDataAdapter(S, conn) 'dataAdapter para a lista de produtos
                    Dim builder As New OleDbCommandBuilder(da)
                    Dim ds As New DataSet("Products")
                    Dim row As DataRow

                    ' AddWithKey brings in the table's primary key, so if Codigo is that key, a
                    ' product code already in the table makes Rows.Add throw.
                    da.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    da.Fill(ds, "Products")

                    Dim mProdImage As Object

                    ' xGetNotes must run before Descr is set, because the row takes its text from
                    ' mNotesText, which the call leaves behind.
                    xGetNotes("P", mProduct)
                    row = ds.Tables("Products").NewRow()
                    row("Codigo") = mProduct
                    row("Name") = mName
                    row("Descr") = mNotesText
                    row("Foto") = mFotoProduto
                    ds.Tables("Products").Rows.Add(row)
                    da.Update(ds, "Products")

                End If
            End If
            sx_Select(mAreaIte)
            sx_Skip(1)
        Loop
        Finally
        ' Runs whether or not the loop threw, closing every sx area and the connection; after an
        ' exception the count message and mResult below are not reached.
        sx_CloseAll()
        If conn IsNot Nothing Then
            If conn.State = ConnectionState.Open Then conn.Close()
            conn.Dispose()
        End If
        End Try

        ' reg counts only rows actually written, for example 3 items of which 2 have photos on
        ' disk gives reg = 2 and mResult = "1".
        If reg = 0 Then
            MsgBox("does not existm produtos com imagem neste Orçamento", , )
            mResult = "0"
        Else
            MsgBox("Seleccionou " & reg & " produtos com imagem")
            mResult = "1"
        End If


    End Function

    ''' <summary>
    ''' Expanding a group only sets state: mPointer goes to 0, mLast to "K80", the group's filter to
    ''' "All" and m_next_prg to its program code. The three supplier groups and Payables all share
    ''' mForFilter. A group text not listed leaves the filters and m_next_prg unchanged, and nothing
    ''' is redrawn here.
    ''' </summary>
    Private Sub eBar_AfterGroupExpand(ByVal oGroup As PureComponents.Navigator.Group) Handles eBar.AfterGroupExpand

        mGrupo = oGroup.Text
        mPointer = 0
        mLast = "K80"

        Select Case mGrupo
            Case "Invoicing"
                mInvFilter = "All"
                m_next_prg = "PCF180"

            Case "Client Orders"
                mEncFilter = "All"
                m_next_prg = "PCFL80"

            Case "Quotations"
                mOrcFilter = "All"
                m_next_prg = "PCFK80"

            Case "Received"
                mRecFilter = "All"
                m_next_prg = "PCF580"

            Case "Receivables"
                mCRFilter = "All"
                m_next_prg = "PCF590"

            Case "Purchases"
                mForFilter = "All"
                m_next_prg = "PCF280"

            Case "Supplier Orders"
                mForFilter = "All"
                m_next_prg = "PCFF80"

            Case "Payments"
                mForFilter = "All"
                m_next_prg = "PCF780"

            Case "Payables"
                mForFilter = "All"
                m_next_prg = "PCF770"

        End Select

    End Sub

    ''' <summary>
    ''' Maps node text in Portuguese or English to a one-letter status in mOrcFilter; "Open" has
    ''' only the English text. An unmatched node still resets mPointer and redraws with the filter
    ''' it had.
    ''' </summary>
    Private Sub eBar_NodeMouseClick(ByVal e As System.EventArgs, ByVal oNode As PureComponents.Navigator.Node) Handles eBar.NodeMouseClick

        Dim mNode As Object = oNode.Text

        mPointer = 0
        Select Case mNode

            Case "All"
                mOrcFilter = "All"
            Case "Open"
                mOrcFilter = "A"
            Case "Enviados", "Sent"
                mOrcFilter = "B"
            Case "Aceites Total", "Accepted (All Items)"
                mOrcFilter = "C"
            Case "Aceites Parcial", "Accepted (Partial)"
                mOrcFilter = "D"
            Case "Declinados", "Not Accepted"
                mOrcFilter = "X"

        End Select

        Show_Data()

    End Sub

    ''' <summary>
    ''' Gives the grid keyboard focus each time the form becomes active, including on return from
    ''' dialogs opened by this form.
    ''' </summary>
    Private Sub PCFK80_Lista_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        Grid1.Focus()

    End Sub

    ''' <summary>
    ''' Each menu handler of this kind does the same three styling steps and only records the
    ''' pending operation; the code stored in mFunction is exact text, so "StatA" here differs from
    ''' "StatB" and the others below.
    ''' </summary>
    Private Sub miStatA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miStatA.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        mFunction = "StatA"
        mGridActive = True

    End Sub

    Private Sub miStatB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miStatB.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        mFunction = "StatB"
        mGridActive = True

    End Sub

    Private Sub miStatC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miStatC.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        mFunction = "StatC"
        mGridActive = True

    End Sub

    Private Sub miStatX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miStatX.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        mFunction = "StatX"
        mGridActive = True

    End Sub

    ''' <summary>
    ''' The code stored is "Excel1", which does not follow the menu item's name.
    ''' </summary>
    Private Sub miExcelCabos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miExcelCabos.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        mFunction = "Excel1"
        mGridActive = True

    End Sub

    Private Sub miAjusta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miAjusta.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        mFunction = "Ajusta"
        mGridActive = True

    End Sub

    Private Sub miStatD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miStatD.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        mFunction = "StatD"
        mGridActive = True

    End Sub

    ''' <summary>
    ''' The request and process handlers store different codes, "PedeAutoriza" and "Autoriza".
    ''' </summary>
    Private Sub miPedeAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPedeAuto.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        mFunction = "PedeAutoriza"
        mGridActive = True

    End Sub

    Private Sub miProcAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miProcAuto.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        mFunction = "Autoriza"
        mGridActive = True


    End Sub

    ''' <summary>
    ''' Opens the totals form modally; the list is not redrawn after it closes.
    ''' </summary>
    Private Sub miTotais_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miTotais.Click

        Dim mcli As New PCFK70_Totais

        mcli.ShowDialog()

    End Sub

    Private Sub miContaCorr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miContaCorr.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        mFunction = "Account"
        mGridActive = True


    End Sub

    Private Sub miFollowUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFollowUp.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        mFunction = "FollowUp"
        mGridActive = True
    End Sub

    ''' <summary>
    ''' Only shows the search panel; the filter changes when OK is pressed.
    ''' </summary>
    Private Sub miFindRef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miFindRef.Click
        NicePanel1.Visible = True

    End Sub

    ''' <summary>
    ''' Hides the panel and leaves mFilter and the list as they were.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        NicePanel1.Visible = False
    End Sub

    ''' <summary>
    ''' Builds an AT expression that is non-zero when the typed text appears anywhere in K_REF;
    ''' typing ABC gives AT('ABC',K_REF)&lt;&gt;0. mSeq, mOrcFilter, mTp and mPointer are reset so
    ''' the search runs over all statuses from the first row.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim mName As Object = Trim(sScan.Text)

        If mName = "" Then
            MsgBox("Introduza a sequência de cracteres que pretende presquisar", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        mFilter = "AT('" + mName + "',K_REF)<>0"
        NicePanel1.Visible = False
        mSeq = 1
        mOrcFilter = "All"
        mTp = ""
        mPointer = 0
        Show_Data()

    End Sub

    ''' <summary>
    ''' Resets the same state as the search but with an empty mFilter, so Show_Data lists all
    ''' quotations again.
    ''' </summary>
    Private Sub miCleanFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miCleanFilter.Click
        mFilter = ""

        mSeq = 1
        mOrcFilter = "All"
        mTp = ""
        mPointer = 0
        Show_Data()
    End Sub

    ''' <summary>
    ''' Opens the price analysis form modally; the list is not redrawn after it closes.
    ''' </summary>
    Private Sub miPreços_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPreços.Click
        Dim mcli As New PCFCLI_Análise_de_Preços

        mcli.ShowDialog()

    End Sub

    Private Sub miRecalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miRecalc.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        mFunction = "Recalc"
        mGridActive = True

    End Sub

    ''' <summary>
    ''' The code "Print Orc 3" contains spaces, and its handler name starts with mPrint rather than
    ''' miPrint, unlike the one below.
    ''' </summary>
    Private Sub mPrintOrc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mPrintOrc3.Click

        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        mFunction = "Print Orc 3"
        mGridActive = True

    End Sub

    Private Sub miPrintOrc4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miPrintOrc4.Click
        Grid1.HighLight = C1.Win.C1FlexGrid.HighLightEnum.Always
        Grid1.FocusRect = C1.Win.C1FlexGrid.FocusRectEnum.Heavy
        Grid1.Styles.Focus.BackColor = System.Drawing.Color.DarkSeaGreen

        mFunction = "Print Orc 4"
        mGridActive = True

    End Sub

End Class
