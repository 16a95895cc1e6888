''' <summary>
''' A message dialog that closes itself when its OK button is clicked.
''' </summary>
Public Class Alert

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub

End Class
