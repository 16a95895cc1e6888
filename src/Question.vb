''' <summary>
''' A Yes/No dialog: the Yes and No buttons set bYes to True or False and close the form, so the
''' caller reads bYes once the form has closed.
''' </summary>
Public Class Question
    Public bYes As Boolean
    Public bCaution As Boolean

    Private Sub cmdYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYes.Click
        bYes = True
        Me.Close()
    End Sub

    Private Sub cmdNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdNo.Click
        bYes = False
        Me.Close()
    End Sub

    Private Sub Question_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub

End Class
