'The forms share one display: no two tests run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class TrialTests

    <Fact>
    Public Sub ExitClosesTheTrialScreen()
        Dim trial As New Ticker.Trial()
        trial.Show()
        ' PerformClick runs the Click handler at once, so the form's state can be checked on the
        ' next line.
        CType(trial.Controls("Exitbt"), Button).PerformClick()
        Assert.True(trial.IsDisposed)
    End Sub

    <Fact>
    Public Sub ContinueShowsTheTickerAndClosesTheTrialScreen()
        Dim trial As New Ticker.Trial()
        trial.Show()
        CType(trial.Controls("Continuebt"), Button).PerformClick()
        ' Single fails the test unless exactly one ticker form is open after Continue.
        Dim ticker As Ticker.Form1 = Application.OpenForms.OfType(Of Ticker.Form1)().Single()
        Try
            Assert.True(ticker.Visible)
            Assert.True(trial.IsDisposed)
        Finally
            ' Closes the ticker even when an assertion fails, so it does not stay on the shared
            ' display for later tests.
            ticker.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EachLinkAreaCoversTheAddressItsHandlerOpens()
        Using trial As New Ticker.Trial()
            Dim support As LinkLabel = CType(trial.Controls("LinkLabel1"), LinkLabel)
            Dim buy As LinkLabel = CType(trial.Controls("LinkLabel2"), LinkLabel)
            ' Each LinkArea must cover exactly the expected address within its label's Text, no
            ' more and no less.
            Assert.Equal("http://support.microsoft.com/kb/253679", support.Text.Substring(support.LinkArea.Start, support.LinkArea.Length))
            Assert.Equal("http://www.buy.example/item/77746/", buy.Text.Substring(buy.LinkArea.Start, buy.LinkArea.Length))
        End Using
    End Sub
End Class
