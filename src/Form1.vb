''' <summary>
''' Builds a one-line ticker from the non-blank lines of Ticker.txt in the program folder plus a
''' closing demo message, and scrolls it leftward across a strip on the bottom edge of the primary
''' screen. Load fills the label and sizes the form, then each timer tick moves the label and wraps
''' it back to the right.
''' </summary>
Public Class Form1

    Private Const DemoMessage As String = "Ticker Demo - the full copy without this message can be purchased from http://www.buy.example/item/77746/"
    Private Const Separator As String = "     ***     "

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim messages As New List(Of String)
        For Each line As String In System.IO.File.ReadAllLines(System.IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ticker.txt"))
            ' Trimmed blank lines are dropped, so no empty message sits between two separators.
            If line.Trim() <> "" Then messages.Add(line.Trim())
        Next
        messages.Add(DemoMessage)
        Label1.Text = String.Join(Separator, messages)
        ' The screen's Bounds, not its WorkingArea, so that the ticker overlays the Taskbar.
        Dim area As Rectangle = Screen.PrimaryScreen.Bounds
        Me.Bounds = New Rectangle(area.Left, area.Bottom - Label1.Height, area.Width, Label1.Height)
        ' Starts the label just past the right edge, so the text enters from off-screen.
        Label1.Left = Me.ClientSize.Width
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Label1.Left -= 2
        ' Wraps only once the whole label has left, e.g. Right = -1, not while any part is
        ' visible.
        If Label1.Right < 0 Then Label1.Left = Me.ClientSize.Width
    End Sub
End Class
