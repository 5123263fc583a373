' Builds the PCF280_Lista form by running InitializeComponent, and releases its components
' container when the form is disposed.
Imports Microsoft.Office.Interop
Imports CrystalDecisions.CrystalReports.Engine
Imports C1.Win.C1FlexGrid
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Infragistics.Win.UltraWinToolbars
Imports Infragistics.Win.UltraWinGrid
Imports Infragistics.Win.UltraWinSchedule


Partial Public Class PCF280_Lista
    Inherits System.Windows.Forms.Form

    Dim mAfterScroll As Boolean = False
    Dim mLoaded As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, not during finalization; the base
        ' Dispose runs in both cases.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
