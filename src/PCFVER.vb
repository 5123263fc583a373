' Fills the labels of an about box when it loads, showing four-language descriptive text via
' xLang, the licensee name and a version line. The version line adds the creation time of an
' executable whose path depends on the environment setting. Escape disposes the form, and the link
' label opens the product site in a browser.
Imports System.IO
Public Class PCFVER

    Private Sub PCFVER_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lDescr.Text = xLang("Sistema de Gestão Comercial", _
                            "Enterprise Management System", _
                            "Sistema de Gestion Comercial", _
                            "???")
        lContact.Text = "Tel: 00 000-0000      Fax: 00 000-0001      Email: geral@vendor.example"
        GroupBox1.Text = xLang("Este programa é licenciado a", _
                               "This program is licensed to", _
                               "Este programa és licenciado a", _
                               "???")
        lCompany.Text = mCompany


        Dim mExeFile As Object

        ' The development environment reads a fixed local build path; every other value builds the
        ' path under the programs folder.
        If RobotNet.mEnvironment = "Desenvolvimento" Then
            mExeFile = "E:\AA2000\ElteVan\bin\Reactor\ElteVan.exe"
        Else
            mExeFile = RobotNet.mProgramsFolder & "\RobotNet\ElteVan.exe"
        End If

        ' If the executable is missing, lVersion keeps its designer text. The date shown is the
        ' file's creation time, so recopying the file changes it.
        If System.IO.File.Exists(mExeFile) Then
            lVersion.Text = "Version 1.0 (" & File.GetCreationTime(mExeFile).ToString & ")"
        End If

    End Sub
    Private Sub PCFVER_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' Escape disposes the form outright rather than hiding it.
        If e.KeyCode = Keys.Escape Then Me.Dispose()
    End Sub


    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The site address is passed as the browser's command-line argument.
        System.Diagnostics.Process.Start("IExplore.exe", "www.product-site.example")
    End Sub
End Class
