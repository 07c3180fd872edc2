Imports DataConversion

Public Class SafeConvertTests
    Public Class Quote
        Public Symbol As String
        Public Bid As Double
        Public Lots As Integer
    End Class

    <Fact>
    Public Sub JsonGoesThereAndBack()
        Dim quote As New Quote With {.Symbol = "EURUSD", .Bid = 1.2345, .Lots = 3}
        Dim json = ToJsonString(quote)
        Assert.Equal(json, SerializeToJson(quote))
        Dim back = DeserializeJson(Of Quote)(json)
        Assert.Equal("EURUSD", back.Symbol)
        Assert.Equal(1.2345, back.Bid)
        Assert.Equal(3, back.Lots)
        ' For Nothing the two serializers differ: ToJsonString gives Nothing, while
        ' SerializeToJson gives an empty string.
        Assert.Null(ToJsonString(Nothing))
        Assert.Equal(String.Empty, SerializeToJson(Of Quote)(Nothing))
        ' Unreadable input gives the type's default instead of throwing: Nothing for a class, and
        ' 0 for Integer.
        Assert.Null(DeserializeJson(Of Quote)("{not json"))
        Assert.Equal(0, DeserializeJson(Of Integer)("abc"))
    End Sub

    <Fact>
    Public Sub ParsingIsInvariantAndFallsBack()
        ' German culture reads a comma as the decimal separator, so passing here shows the parse
        ' ignores the thread culture and "1.2345" still reads as 1.2345.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        Assert.Equal(1.2345, ParseInvariantDouble("1.2345"))
        Assert.Equal(0.0, ParseInvariantDouble("abc"))
        Assert.Equal(0.0, ParseInvariantDouble(Nothing))
        Assert.Equal(New Date(2024, 3, 15, 10, 30, 0), ParseDateOrNow("2024-03-15 10:30:00"))
        ' An unreadable date falls back to the current time, checked within a ten-second window
        ' because Now moves during the call.
        Assert.InRange(ParseDateOrNow("no date"), Now.AddSeconds(-5), Now.AddSeconds(5))
    End Sub

    <Fact>
    Public Sub AdvanceUntilMatchSaysTrueWhenTheCounterReachesTheCount()
        Dim counter As Integer = 0
        Assert.False(AdvanceUntilMatch(counter, 3))
        Assert.False(AdvanceUntilMatch(counter, 3))
        ' The third call reaches the count of 3 and returns True, and afterwards the counter reads
        ' 0 again.
        Assert.True(AdvanceUntilMatch(counter, 3))
        Assert.Equal(0, counter)
    End Sub

    <Fact>
    Public Sub DaysUntilBusinessDaySkipsTheWeekend()
        ' A Friday is 3 days from Monday, a Saturday 2, and a Monday 1 from Tuesday.
        Assert.Equal(3, DaysUntilBusinessDay(New Date(2024, 3, 15)))
        Assert.Equal(2, DaysUntilBusinessDay(New Date(2024, 3, 16)))
        Assert.Equal(1, DaysUntilBusinessDay(New Date(2024, 3, 18)))
    End Sub

    <Fact>
    Public Sub InvokeOnControlRunsOnTheControlsThread()
        Dim ranOn As Integer = -1
        ' A control whose handle is not yet created has InvokeRequired False, so the action runs
        ' on the calling thread.
        InvokeOnControl(New Control(), New Action(Sub() ranOn = Thread.CurrentThread.ManagedThreadId))
        Assert.Equal(Thread.CurrentThread.ManagedThreadId, ranOn)

        Dim ready As New ManualResetEvent(False), done As New ManualResetEvent(False)
        Dim form As Form = Nothing, formThread As Integer
        Dim ui As New Thread(Sub()
                                 form = New Form()
                                 formThread = Thread.CurrentThread.ManagedThreadId
                                 AddHandler form.Shown, Sub() ready.Set()
                                 Application.Run(form)
                             End Sub)
        ui.Start()
        ' The form must be shown on its own thread, so that its handle exists before anything is
        ' invoked on it.
        Assert.True(ready.WaitOne(10000))
        InvokeOnControl(form, New Action(Sub()
                                             ranOn = Thread.CurrentThread.ManagedThreadId
                                             done.Set()
                                         End Sub))
        Assert.True(done.WaitOne(10000))
        Assert.Equal(formThread, ranOn)
        ' The form belongs to the ui thread, so it is closed through BeginInvoke, which ends
        ' Application.Run and lets the thread finish.
        form.BeginInvoke(New Action(AddressOf form.Close))
        ui.Join(10000)
    End Sub
End Class
