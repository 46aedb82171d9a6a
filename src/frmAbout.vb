''' <summary>
''' Form whose close menu item shuts this form through its Click handler.
''' </summary>
Public Class frmAbout

    Private Sub mnuClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuClose.Click
        Me.Close()
    End Sub
End Class
