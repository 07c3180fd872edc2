Namespace FXTerminal
''' <summary>A quote for one instrument: bid is the sell price, ask the buy price.</summary>
Public Class Trade
    Public Active As Boolean
    Public Bid As Double
    Public Ask As Double
End Class
End Namespace
