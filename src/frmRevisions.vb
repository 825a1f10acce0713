' ******************************************************************************
' frmRevisions - the form displays the revision history of this software to the user.
' ******************************************************************************
Public Class frmRevisions

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Me.Close()
    End Sub
End Class
