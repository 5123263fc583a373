' Turns keys, right-clicks and toolbar clicks on the invoice list into actions. A letter key
' either opens a pop-up menu, opens a modal totals form, or arms the grid: it sets mFunction, sets
' mGridActive to True and gives the grid a green highlight. A later Enter runs xDecideWhatToDo
' only while the grid is armed. Esc or a right-click disarms it and restores the yellow focus
' style.
Option Strict Off
Option Explicit On

Imports C1.Win.C1FlexGrid
Imports VB = Microsoft.VisualBasic

Partial Public Class PCF180_Lista
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each If is tested on its own, but a character matches at most one letter pair, so each key
    ''' triggers one action. Example: pressing "r" sets mFunction to "Reopen" and arms the grid, and
    ''' the next Enter acts on it.
    ''' </summary>
    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        Dim KeyAscii As Short = Asc(e.KeyChar)

        ' Esc clears only the armed state and look. mFunction keeps its last value, but Enter
        ' ignores it while mGridActive is False.
        If (KeyAscii = 27) Then 'Esc
            mGridActive = False
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If

        If (e.KeyChar = "/") Then
            ' Menus appear at a fixed point, 550,300 relative to the form, not at the cursor.
            Context180X.Show(Me, New Point(550, 300))
        End If

        If (e.KeyChar = "A" Or e.KeyChar = "a") Then
            SubMenu3.Show(Me, New Point(550, 300))
        End If

        If (e.KeyChar = "V" Or e.KeyChar = "v") Then
            SubMenu1.Show(Me, New Point(550, 300))
        End If

        If (e.KeyChar = "I" Or e.KeyChar = "i") Then
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Print Fact"
            mGridActive = True
        End If

        If (e.KeyChar = "R" Or e.KeyChar = "r") Then
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Reopen"
            mGridActive = True
        End If

        If (e.KeyChar = "F" Or e.KeyChar = "f") Then
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Close"
            mGridActive = True
        End If

        ' The M, G, T, P and S keys act only when mAutorizaRentabilidades equals "S". Otherwise
        ' the key is ignored.
        If (e.KeyChar = "M" Or e.KeyChar = "m") And mAutorizaRentabilidades = "S" Then
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Modify"
            mGridActive = True
        End If

        If (e.KeyChar = "G" Or e.KeyChar = "g") And mAutorizaRentabilidades = "S" Then
            ' ShowDialog blocks until the form closes and does not dispose it, hence the explicit
            ' Dispose.
            Dim lwFrm As New PCFGRA_182_Total_Invoices
            lwFrm.ShowDialog()
            lwFrm.Dispose()
        End If

        If (e.KeyChar = "T" Or e.KeyChar = "t") And mAutorizaRentabilidades = "S" Then
            Dim lwFrm As New PCFGRA_181_Total_Sales
            lwFrm.ShowDialog()
            lwFrm.Dispose()
        End If

        If (e.KeyChar = "P" Or e.KeyChar = "p") And mAutorizaRentabilidades = "S" Then
            SubMenu2.Show(Me, New Point(550, 300))
        End If

        If (e.KeyChar = "S" Or e.KeyChar = "s") And mAutorizaRentabilidades = "S" Then
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Account"
            mGridActive = True
        End If

        If (e.KeyChar = "N" Or e.KeyChar = "n") Then
            Grid1.HighLight = HighLightEnum.Always
            Grid1.FocusRect = FocusRectEnum.Heavy
            Grid1.Styles.Focus.BackColor = Color.DarkSeaGreen
            mFunction = "Notes"
            mGridActive = True
        End If

        ' Enter with no armed letter does nothing.
        If (KeyAscii = 13) Then '' ENTER
            If mGridActive = True Then
                xDecideWhatToDo()
            End If
        End If

    End Sub

    Private Sub Grid1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Grid1.MouseUp
        ' Only a right button disarms, and only when armed. Left clicks keep the pending function.
        If mGridActive = True And e.Button = Windows.Forms.MouseButtons.Right Then
            mGridActive = False
            Grid1.FocusRect = FocusRectEnum.None
            Grid1.HighLight = HighLightEnum.Never
            Grid1.Styles.Focus.BackColor = Color.LightGoldenrodYellow
        End If
    End Sub

    ''' <summary>
    ''' Each locally handled key ends with Exit Sub, so xToolBar1Click never also receives it.
    ''' </summary>
    Private Sub Toolbar1_ToolClick(ByVal sender As System.Object, ByVal e As Infragistics.Win.UltraWinToolbars.ToolClickEventArgs) Handles Toolbar1.ToolClick
        If e.Tool.Key = "Pg Up" Then
            Page_Up()
            Exit Sub
        End If
        If e.Tool.Key = "Pg Dn" Then
            Page_Down()
            Exit Sub
        End If
        If e.Tool.Key = "Totals" Then
            ' These open the same forms as the G and T keys, but with no check on
            ' mAutorizaRentabilidades.
            Dim lwFrm As New PCFGRA_182_Total_Invoices
            lwFrm.ShowDialog()
            lwFrm.Dispose()
            Exit Sub
        End If
        If e.Tool.Key = "Sales" Then
            Dim lwFrm As New PCFGRA_181_Total_Sales
            lwFrm.ShowDialog()
            lwFrm.Dispose()
            Exit Sub
        End If

        ' Every other tool key goes to the shared handler, along with the context menu and this
        ' form.
        xToolBar1Click(Toolbar1, e.Tool.Key, Context180X, Me)

    End Sub

End Class
