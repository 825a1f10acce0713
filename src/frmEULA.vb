' ******************************************************************************
' frmEULA - the form displays the End-User License Agreement of this software to the user.
' ******************************************************************************
Public Class frmEULA

    Private Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Me.Close()
    End Sub
End Class
