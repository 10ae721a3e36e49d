''' <summary>
''' Drives the real ticker window. One test rewrites Ticker.txt and checks the joined label text and
''' the form's bounds. The other relies on PumpUntil, which runs the message loop so Timer1 can tick
''' inside the test.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub ShowsEachMessageThenTheDemoMessageAlongTheBottomOfTheScreen()
        Dim file As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Ticker.txt")
        ' Kept so the Finally can restore it; Load reads the file during Show, so restoring right
        ' after Show is enough.
        Dim sample As String = IO.File.ReadAllText(file)
        IO.File.WriteAllLines(file, {"First news", "", "Second news"})
        Using ticker As New Ticker.Form1()
            Try
                ticker.Show()
            Finally
                IO.File.WriteAllText(file, sample)
            End Try
            Dim label As Control = ticker.Controls("Label1")
            ' Takes the separator as the text between the two messages, so the test needs no copy
            ' of its value.
            Dim separator As String = label.Text.Substring("First news".Length, label.Text.IndexOf("Second news") - "First news".Length)
            Assert.NotEqual("", separator.Trim())
            'An empty message would stand between two separators.
            Assert.StartsWith("First news" & separator & "Second news" & separator, label.Text)
            Assert.EndsWith("http://www.buy.example/item/77746/", label.Text)
            Dim area As Rectangle = Screen.PrimaryScreen.Bounds
            Assert.Equal(New Rectangle(area.Left, area.Bottom - label.Height, area.Width, label.Height), ticker.Bounds)
        End Using
    End Sub

    <Fact>
    Public Sub ScrollsLeftOnItsTimerAndComesBackAtTheRightEdge()
        Using ticker As New Ticker.Form1()
            ticker.Show()
            Dim label As Control = ticker.Controls("Label1")
            Dim start As Integer = label.Left
            Assert.True(PumpUntil(Function() label.Left < start))
            ' Sets Right to exactly 0, which does not wrap yet; the next tick moves it to -2,
            ' which does.
            label.Left = -label.Width
            Assert.True(PumpUntil(Function() label.Left > ticker.ClientSize.Width / 2))
        End Using
    End Sub

    Private Function PumpUntil(ByVal condition As Func(Of Boolean)) As Boolean
        Dim watch As Stopwatch = Stopwatch.StartNew()
        ' Gives up after about five seconds; the return value shows whether the condition ever
        ' held.
        Do Until condition() OrElse watch.ElapsedMilliseconds > 5000
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function
End Class
