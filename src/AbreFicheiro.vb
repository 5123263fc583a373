' Opens a data table through the Apollo API, retrying with a progress bar until it succeeds or
' gives up. On first activation the form calls xTryOpen, which reads the shared values mFileid,
' mUseind and mAlias and repeatedly calls sx_Use with the open mode mUseind selects. If a call
' succeeds, the form sets the translate and deleted options and disposes itself. If every attempt
' fails, it shows Retry and End instead.
Imports Infragistics.Win.UltraWinProgressBar
Imports Apollo


Public Class AbreFicheiro

    ''' <summary>
    ''' Set in Load and cleared on the first Activated, so the automatic open runs once.
    ''' </summary>
    Dim mActive As Boolean

    Private Sub Progress_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Label1.Text = "O ficheiro " + mFileid
        Me.Label3.Visible = False
        Me.Progress1.Visible = False
        Me.btnRetry.Visible = True
        Me.btnEnd.Visible = True
        mActive = True
    End Sub

    Private Sub btnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnd.Click
        ' End stops the whole application once all tables are closed.
        ApolloAPI.sx_CloseAll() : End
    End Sub

    Private Sub btnRetry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetry.Click
        ApolloAPI.sx_Close()
        xTryOpen()
    End Sub
    Public Function xTryOpen()
        Dim tFileid
        tFileid = mFileid
        Dim tUseind As String
        tUseind = mUseind
        Dim tAlias
        tAlias = mAlias
        Dim x
        x = 0
        rc = 0
        Dim cnt
        cnt = 100
        Progress1.Maximum = cnt
        Progress1.Value = 1
        btnRetry.Visible = False
        btnEnd.Visible = False
        Label3.Visible = True
        Progress1.Visible = True


        ' Stops on the first nonzero rc or after 100 tries, about 5 seconds at 50 ms each. An
        ' unmatched mUseind leaves rc at 0, so all 100 tries run.
        Do While rc = 0 And x < cnt
            Select Case tUseind
                Case "SHARE"
                    rc = ApolloAPI.sx_Use(tFileid, tAlias, OPEN_READONLY, SDEFOX)
                Case "EXCLUSIVE"
                    rc = ApolloAPI.sx_Use(tFileid, tAlias, OPEN_EXCLUSIVE, SDEFOX)
                Case "RW"
                    rc = ApolloAPI.sx_Use(tFileid, tAlias, OPEN_READWRITE, SDEFOX)
            End Select
            x = x + 1
            ' x - 1 keeps the bar between 0 and 99, within Maximum 100.
            Progress1.Value = x - 1
            Progress1.Refresh()
            Threading.Thread.Sleep(50)
        Loop

        ' A negative rc also ends the loop but takes the failure branch.
        If rc > 0 Then
            ApolloAPI.sx_SetTranslate(True)
            ApolloAPI.sx_SetDeleted(True)
            Me.Dispose()
            Return True

        Else
            Label3.Visible = False
            Progress1.Visible = False
            btnRetry.Visible = True
            btnEnd.Visible = True
            Return True
        End If


    End Function

    Private Sub AbreFicheiro_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        If mActive = True Then
            Me.Refresh()
            Label1.Refresh()
            Label2.Refresh()
            Label3.Refresh()
            ' Cleared before xTryOpen so later activations start no new round.
            mActive = False

            xTryOpen()
        End If
    End Sub
End Class
