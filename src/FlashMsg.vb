''' <summary>
''' Shows sMsg briefly and then closes itself. Callers set the public fields before showing it. Load
''' colours the text, with bErr taking priority over bCaution, and starts the timer whose first tick
''' closes the form after iDelay milliseconds.
''' </summary>
Public Class FlashMsg
    Public sMsg As String = ""
    Public bErr As Boolean = False
    Public bCaution As Boolean = False
    ' milliseconds the message stays up
    Public iDelay As Integer = 800

    Private Sub FlashMsg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        lblMsg.Text = sMsg
        If bErr Then
            lblMsg.ForeColor = Color.Firebrick
        ElseIf bCaution Then
            lblMsg.ForeColor = Color.DarkOrange
        End If
        tmrClose.Interval = Math.Max(iDelay, 1)
        tmrClose.Start()
    End Sub

    Private Sub tmrClose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrClose.Tick
        tmrClose.Stop()
        Me.Close()
    End Sub

End Class
