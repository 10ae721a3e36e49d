''' <summary>
''' Handles a trial notice form's controls: two of them open the same web page in the default
''' browser, one opens a support article, one closes the form, and one shows Form1 before closing
''' this form.
''' </summary>
Public Class Trial

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://support.microsoft.com/kb/253679")
    End Sub

    Private Sub Exitbt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exitbt.Click
        Me.Close()
    End Sub

    Private Sub buybt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buybt.Click
        System.Diagnostics.Process.Start("http://www.buy.example/item/77746/")
    End Sub

    Private Sub Continuebt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Continuebt.Click
        ' My.Forms gives the default Form1 instance and creates it on first access.
        My.Forms.Form1.Show()
        Me.Close()
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Opens the same address as buybt_Click, so the two must be changed together.
        System.Diagnostics.Process.Start("http://www.buy.example/item/77746/")
    End Sub
End Class
