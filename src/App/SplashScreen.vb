Imports DataConversion
Imports FXTerminal

''' <summary>
''' The main form: reads the quote from the command line (SYMBOL BID ASK), opens the market order
''' window for it and closes itself. The quote is active only when both prices read above zero.
''' </summary>
Public Class SplashScreen
    Inherits Form

    Private Sub SplashScreen_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Dim args = My.Application.CommandLineArgs
        Dim quote As New Trade()
        If args.Count >= 3 Then
            quote.Bid = ParseInvariantDouble(args(1))
            quote.Ask = ParseInvariantDouble(args(2))
        End If
        quote.Active = quote.Bid > 0 AndAlso quote.Ask > 0
        Dim order As New MarketOrder(quote)
        order.IsBuy = True
        order.IsSell = True
        order.Title = If(args.Count > 0, args(0), String.Empty)
        order.Show()
        Close()
    End Sub
End Class
