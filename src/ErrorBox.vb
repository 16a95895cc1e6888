''' <summary>
''' An Alert for errors: the message shows in red.
''' </summary>
Public Class ErrorBox
    Inherits Alert

    Public Sub New()
        lblMsg.ForeColor = Color.Firebrick
        Text = "Error"
    End Sub

End Class
