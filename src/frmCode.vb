''' <summary>
''' Shows the entry text that the main form built when it loads.
''' </summary>
Public Class frmCode
    Private Sub frmCode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtCode.Text = strCode
    End Sub
End Class
