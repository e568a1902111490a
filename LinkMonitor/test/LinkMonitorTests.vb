Imports Xunit

' The control centre reports its progress to Link_Monitor through MyText as "message;count"; TimerUpdate shows it.
Public Class LinkMonitorTests

    ''' <summary>
    ''' Searches child controls at every depth and casts the first match to Label; a name with no
    ''' match throws, because indexing the empty array fails.
    ''' </summary>
    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Label
        Return CType(form.Controls.Find(name, True)(0), Label)
    End Function

    Private Shared Sub Tick(ByVal form As Form)
        ' Pumps the message loop for 1.2 seconds so the monitor's timer can tick and apply MyText;
        ' the assertions after each call assume at least one tick happens in that window.
        Dim until As Date = Now.AddMilliseconds(1200)
        Do While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    <Fact>
    Public Sub StatusIsShownCountedAndCleared()
        Using monitor As New Link_Monitor.Link_Monitor
            monitor.Show()
            ' MyText is written as "message;count": the text before the semicolon goes to
            ' Label_Progress and the count to Label_Attempts.
            monitor.MyText = "Connecting to PC12;2"
            Tick(monitor)
            Assert.Equal("Connecting to PC12", Find(monitor, "Label_Progress").Text)
            Assert.Equal("2", Find(monitor, "Label_Attempts").Text)
            Assert.Equal(Color.Black, Find(monitor, "Label_Attempts").ForeColor)
            Assert.Equal(1.0, monitor.Opacity)

            ' A count of 11 is expected to turn Label_Total red and to place Label_Attempts at
            ' Left 263.
            monitor.MyText = "Retrying;11"
            Tick(monitor)
            Assert.Equal(Color.Red, Find(monitor, "Label_Total").ForeColor)
            Assert.Equal(263, Find(monitor, "Label_Attempts").Left)

            ' A count of 0 is expected to hide the window through Opacity 0.
            monitor.MyText = "Done;0"
            Tick(monitor)
            Assert.Equal(0.0, monitor.Opacity)
            Assert.Equal("0", Find(monitor, "Label_Attempts").Text)
            ' After the tick the separator is expected to be gone from MyText.
            Assert.DoesNotContain(";", monitor.MyText)
        End Using
    End Sub

End Class
