' Shows a market order window for one Trade and redraws its prices and order values whenever the
' window loads or the amount changes. UpdateView reads IsBuy, IsSell and Title on each redraw, so
' callers set them before showing the window. If the trade is no longer active, the window closes
' itself rather than redrawing.
#Region "Imports"

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository

#End Region
Namespace FXTerminal
Partial Public Class MarketOrder
    Inherits DevExpress.XtraEditors.XtraForm

    ' The instrument this window trades; IsBuy, IsSell and Title are set by whoever opens it.
    Private ReadOnly myTrade As Trade
    Public IsBuy As Boolean
    Public IsSell As Boolean
    Public Title As String

    Public Sub New(ByVal trade As Trade)
        myTrade = trade
        InitializeComponent()
    End Sub

    Private Sub MarketOrder_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        UpdateView()
    End Sub

    ' InitializeComponent sets the amount too; the view is first drawn when the window loads.
    Private Sub TxtAmount_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TxtAmount.EditValueChanged
        If IsHandleCreated Then UpdateView()
    End Sub

#Region "Change Currency"

    Private Sub UpdateView()

        ' Exiting right after Close leaves the labels unchanged.
        If Not myTrade.Active Then
            Me.Close()
            Exit Sub
        End If

        ' The order value is the amount times the price, shown with two decimals. For example, an
        ' amount of 1000 at a bid of 1.2345 shows 1234.50 after the localized text.
        BtnSell.Text = Language.CurrentLanguage.Item(9676) & (TxtAmount.Value * myTrade.Bid).ToString("F2")
        BtnBuy.Text = Language.CurrentLanguage.Item(9692) & (TxtAmount.Value * myTrade.Ask).ToString("F2")

        lblsell.Text = myTrade.Bid.ToString("F4")
        lblbuy.Text = myTrade.Ask.ToString("F4")

        lblbuy.ForeColor = Color.Chartreuse
        lblsell.ForeColor = Color.FromArgb(229, 130, 142)

        BtnBuy.Enabled = IsBuy
        BtnSell.Enabled = IsSell

        LblInformations.Text = Title

    End Sub

#End Region

End Class
End Namespace
