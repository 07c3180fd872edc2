Imports System.Collections.ObjectModel
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices
Imports FXTerminal

' The windows share one display, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    Private Shared Function StartedApplication() As My.MyApplication
        Dim application As New My.MyApplication()
        ' OnStartup is protected, so reflection calls it directly, running startup without
        ' Application.Run and without showing any form.
        Dim onStartup = GetType(WindowsFormsApplicationBase).GetMethod("OnStartup", BindingFlags.NonPublic Or BindingFlags.Instance)
        onStartup.Invoke(application, {New StartupEventArgs(New ReadOnlyCollection(Of String)(New String() {}))})
        Return application
    End Function

    <Fact>
    Public Sub StartupPinsNumberFormatsToEnUs()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
        StartedApplication()
        ' The thread was set to de-DE first, so en-US separators here show that startup replaced
        ' the culture of the running thread.
        Assert.Equal("1,234.50", (1234.5).ToString("N2"))
        Assert.Equal("1234.50", (1234.5).ToString("F2"))
    End Sub

    <Fact>
    Public Sub ResolverLoadsEmbeddedLibrariesByName()
        Dim resolver = GetType(My.MyApplication).GetMethod("LoadEmbeddedAssembly", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim application = StartedApplication()
        Dim resolve = Function(name As String) CType(resolver.Invoke(application, {Nothing, New ResolveEventArgs(name)}), Assembly)
        ' A full name with version and culture resolves by its simple name.
        Assert.Equal("Newtonsoft.Json", resolve("Newtonsoft.Json, Version=13.0.0.0, Culture=neutral").GetName().Name)
        Assert.NotNull(resolve("DevExpress.XtraEditors.v14.1").GetType("DevExpress.XtraEditors.XtraForm"))
        ' With or without version text, a name gives the same assembly instance, so each library
        ' is loaded once.
        Assert.Same(resolve("DevExpress.XtraEditors.v14.1"), resolve("DevExpress.XtraEditors.v14.1, Version=14.1.0.0"))
        ' A name with no embedded library gives Nothing, leaving the runtime to search as usual.
        Assert.Null(resolve("Some.Other.Library"))
    End Sub
End Class

Public Class MarketOrderTests
    <Fact>
    Public Sub ShowsPricesAndAmountTimesPriceOnTheButtons()
        ' en-US makes F2 and F4 format with a point, matching the expected texts.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Using order As New MarketOrder(New Trade With {.Active = True, .Bid = 1.2345, .Ask = 1.235})
            order.IsBuy = False
            order.IsSell = True
            order.Title = "EURUSD"
            order.Show()
            ' Setting the text after Show raises EditValueChanged with the handle created, so the
            ' view redraws for amount 1000: 1000 × 1.2345 = 1234.50 and 1000 × 1.235 = 1235.00.
            order.TxtAmount.Text = "1000"
            ' EndsWith is used because the language text comes before the amount on the button.
            Assert.EndsWith("1234.50", order.BtnSell.Text)
            Assert.EndsWith("1235.00", order.BtnBuy.Text)
            Assert.Equal("1.2345", order.lblsell.Text)
            Assert.Equal("1.2350", order.lblbuy.Text)
            ' IsBuy False disables the buy button even though its amount text is still filled in.
            Assert.False(order.BtnBuy.Enabled)
            Assert.True(order.BtnSell.Enabled)
            Assert.Equal("EURUSD", order.LblInformations.Text)
        End Using
    End Sub

    <Fact>
    Public Sub InactiveInstrumentClosesTheWindow()
        Dim order As New MarketOrder(New Trade With {.Active = False, .Bid = 1.2345, .Ask = 1.235})
        ' Show runs Load, which finds the trade inactive and closes the window; closing a form
        ' shown modelessly disposes it, so IsDisposed is already True.
        order.Show()
        Assert.True(order.IsDisposed)
    End Sub
End Class
