''' <summary>
''' Shows one of three indicators, PB_Ok, PB_Pending or PB_Error, for a stored connection state.
''' SetConnState stores the state and updates which indicator is visible, and resizing the control
''' refreshes the display the same way.
''' </summary>
Public Class ConnectionState

    Private Sub ConnectionState_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged

        ' Each child control is taken as a Label, stretched over the whole control and hidden, and
        ' the refresh below reapplies the visible indicator.
        For Each MyLabel As Windows.Forms.Label In Me.Controls
            MyLabel.Size = Me.Size
            MyLabel.Location = New System.Drawing.Point(0, 0)
            MyLabel.Hide()
        Next

        Call RefreshState()


    End Sub

    Public Enum E_ConnState As Integer
        ConnOk = 0
        ConnPending = 1
        ConnError = 2
    End Enum

    ''' <summary>
    ''' Starts as ConnOk, so a refresh before any SetConnState call shows PB_Ok.
    ''' </summary>
    Private m_ActualState As E_ConnState = E_ConnState.ConnOk

    Private Sub RefreshState()
        ' An integer outside the three enum values matches no case and leaves visibility
        ' unchanged.
        Select Case m_ActualState
            Case E_ConnState.ConnOk
                PB_Ok.Show()
                PB_Pending.Hide()
                PB_Error.Hide()
            Case E_ConnState.ConnPending
                PB_Ok.Hide()
                PB_Pending.Show()
                PB_Error.Hide()
            Case E_ConnState.ConnError
                PB_Ok.Hide()
                PB_Pending.Hide()
                PB_Error.Show()
        End Select
    End Sub

    Public Sub SetConnState(ByVal DesState As E_ConnState)
        m_ActualState = DesState
        RefreshState()
    End Sub

End Class
