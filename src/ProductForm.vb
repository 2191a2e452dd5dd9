''' <summary>
''' A product's own form, opened by that product's button on Form1. 下载 hands the product's link to
''' explorer.exe. 返回, or the close box, brings Form1 back.
''' </summary>
Public Class ProductForm
    Private ReadOnly Link As String

    Public Sub New(ByVal Product As String, ByVal Link As String)
        InitializeComponent()
        Me.Text = Product
        Me.Link = Link
    End Sub

    Private Sub ButtonDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDownload.Click
        Shell("explorer.exe " & Link, vbMinimizedFocus)
    End Sub

    Private Sub ButtonBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonBack.Click
        Me.Hide()
        Form1.Show()
    End Sub

    ''' <summary>
    ''' Form1 is only hidden while this form is open, so when the user closes this form Form1 must
    ''' be shown again, or the program would go on running with no window.
    ''' </summary>
    Private Sub ProductForm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If e.CloseReason = System.Windows.Forms.CloseReason.UserClosing Then Form1.Show()
    End Sub
End Class
