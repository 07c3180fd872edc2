Namespace FXTerminal
Partial Class MarketOrder
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents CmbCurrentSymbol As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TxtAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblInformations As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnBuy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSell As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmbBaseSymbol As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents QuickButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents QuickButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents QuickButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents QuickButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents QuickButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Txtvade As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NtAlert As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblbuy As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblsell As DevExpress.XtraEditors.LabelControl
End Class
End Namespace
