''' <summary>
''' Three-button dialog that records its outcome in the shared mStatus: "OK" after opening PCFCNF or
''' PCFSYS_Registo modally, or "SAIR" on exit. Every path then disposes this form.
''' </summary>
Public Class PCFLOG_Database_Question
    Private Sub btnLocalizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLocalizar.Click
        ' Only this path sets m_last_prg, and it does so before PCFCNF is shown.
        m_last_prg = "pcfdrv"
        ' status de saida
        mStatus = "OK"
        Dim ofrm As New PCFCNF
        ofrm.ShowDialog()
        ' ShowDialog blocks, so this form is disposed only after the PCFCNF dialog has closed.
        Me.Dispose()
        Exit Sub
    End Sub

    Private Sub btnCriar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCriar.Click
        ' status de saida
        mStatus = "OK"
        Dim ofrm As New PCFSYS_Registo
        ofrm.ShowDialog()
        Me.Dispose()
        Exit Sub
    End Sub

    Private Sub btnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSair.Click
        mStatus = "SAIR"
        Me.Dispose()
        Exit Sub
    End Sub

    Private Sub NicePanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NicePanel1.Click

    End Sub
End Class
