Imports DevExpress.XtraBars.Alerter
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace FXTerminal
Partial Public Class MarketOrder
	Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MarketOrder))
		Me.CmbCurrentSymbol = New DevExpress.XtraEditors.ComboBoxEdit()
		Me.TxtAmount = New DevExpress.XtraEditors.CalcEdit()
		Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
		Me.TxtDescription = New DevExpress.XtraEditors.TextEdit()
		Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
		Me.LblInformations = New DevExpress.XtraEditors.LabelControl()
		Me.BtnBuy = New DevExpress.XtraEditors.SimpleButton()
		Me.BtnSell = New DevExpress.XtraEditors.SimpleButton()
		Me.CmbBaseSymbol = New DevExpress.XtraEditors.LookUpEdit()
		Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
		Me.Txtvade = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
		Me.QuickButton5 = New DevExpress.XtraEditors.SimpleButton()
		Me.QuickButton4 = New DevExpress.XtraEditors.SimpleButton()
		Me.QuickButton3 = New DevExpress.XtraEditors.SimpleButton()
		Me.QuickButton2 = New DevExpress.XtraEditors.SimpleButton()
		Me.QuickButton1 = New DevExpress.XtraEditors.SimpleButton()
		Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
		Me.NtAlert = New DevExpress.XtraBars.Alerter.AlertControl()
		Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
		Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
		Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
		Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
		Me.lblbuy = New DevExpress.XtraEditors.LabelControl()
		Me.lblsell = New DevExpress.XtraEditors.LabelControl()
		CType(Me.CmbCurrentSymbol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TxtAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.TxtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.CmbBaseSymbol.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.PanelControl1.SuspendLayout()
		Me.SuspendLayout()
		'
		'CmbCurrentSymbol
		'
		Me.CmbCurrentSymbol.EditValue = ""
		Me.CmbCurrentSymbol.EnterMoveNextControl = True
		Me.CmbCurrentSymbol.Location = New System.Drawing.Point(69, 37)
		Me.CmbCurrentSymbol.Name = "CmbCurrentSymbol"
		Me.CmbCurrentSymbol.Properties.AllowFocused = False
		Me.CmbCurrentSymbol.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
		Me.CmbCurrentSymbol.Properties.Appearance.Options.UseFont = True
		Me.CmbCurrentSymbol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(43, Byte), Integer))
		Me.CmbCurrentSymbol.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.CmbCurrentSymbol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.CmbCurrentSymbol.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
		Me.CmbCurrentSymbol.Size = New System.Drawing.Size(175, 22)
		Me.CmbCurrentSymbol.TabIndex = 84
		'
		'TxtAmount
		'
		Me.TxtAmount.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
		Me.TxtAmount.EnterMoveNextControl = True
		Me.TxtAmount.Location = New System.Drawing.Point(69, 62)
		Me.TxtAmount.Name = "TxtAmount"
		Me.TxtAmount.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.TxtAmount.Properties.Appearance.Options.UseFont = True
		Me.TxtAmount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(43, Byte), Integer))
		Me.TxtAmount.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
		Me.TxtAmount.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.TxtAmount.Properties.AppearanceFocused.Options.UseForeColor = True
		Me.TxtAmount.Properties.LookAndFeel.TouchScaleFactor = -1.0!
		Me.TxtAmount.Properties.LookAndFeel.TouchUIMode = DevExpress.LookAndFeel.TouchUIMode.[False]
		Me.TxtAmount.Properties.Mask.EditMask = ""
		Me.TxtAmount.Properties.Mask.UseMaskAsDisplayFormat = True
		Me.TxtAmount.Size = New System.Drawing.Size(175, 22)
		Me.TxtAmount.TabIndex = 85
		'
		'LabelControl7
		'
		Me.LabelControl7.Location = New System.Drawing.Point(9, 116)
		Me.LabelControl7.Name = "LabelControl7"
		Me.LabelControl7.Size = New System.Drawing.Size(48, 13)
		Me.LabelControl7.TabIndex = 94
		Me.LabelControl7.Text = "Buy"
		'
		'TxtDescription
		'
		Me.TxtDescription.EnterMoveNextControl = True
		Me.TxtDescription.Location = New System.Drawing.Point(69, 113)
		Me.TxtDescription.Name = "TxtDescription"
		Me.TxtDescription.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
		Me.TxtDescription.Properties.Appearance.Options.UseFont = True
		Me.TxtDescription.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(43, Byte), Integer))
		Me.TxtDescription.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
		Me.TxtDescription.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.TxtDescription.Properties.AppearanceFocused.Options.UseForeColor = True
		Me.TxtDescription.Size = New System.Drawing.Size(437, 22)
		Me.TxtDescription.TabIndex = 87
		'
		'LabelControl3
		'
		Me.LabelControl3.Location = New System.Drawing.Point(21, 66)
		Me.LabelControl3.Name = "LabelControl3"
		Me.LabelControl3.Size = New System.Drawing.Size(36, 13)
		Me.LabelControl3.TabIndex = 88
		Me.LabelControl3.Text = ""
		'
		'LblInformations
		'
		Me.LblInformations.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.LblInformations.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.LblInformations.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.LblInformations.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
		Me.LblInformations.Location = New System.Drawing.Point(3, 148)
		Me.LblInformations.Name = "LblInformations"
		Me.LblInformations.Size = New System.Drawing.Size(503, 16)
		Me.LblInformations.TabIndex = 59
		Me.LblInformations.Text = ""
		'
		'BtnBuy
		'
		Me.BtnBuy.AllowFocus = False
		Me.BtnBuy.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(3, Byte), Integer), CType(CType(107, Byte), Integer), CType(CType(56, Byte), Integer))
		Me.BtnBuy.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
		Me.BtnBuy.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer))
		Me.BtnBuy.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.BtnBuy.Appearance.ForeColor = System.Drawing.Color.White
		Me.BtnBuy.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.BtnBuy.Appearance.Options.UseBackColor = True
		Me.BtnBuy.Appearance.Options.UseBorderColor = True
		Me.BtnBuy.Appearance.Options.UseFont = True
		Me.BtnBuy.Appearance.Options.UseForeColor = True
		Me.BtnBuy.AutoWidthInLayoutControl = True
		Me.BtnBuy.Cursor = System.Windows.Forms.Cursors.Hand
		Me.BtnBuy.Location = New System.Drawing.Point(292, 170)
		Me.BtnBuy.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
		Me.BtnBuy.LookAndFeel.UseDefaultLookAndFeel = False
		Me.BtnBuy.Name = "BtnBuy"
		Me.BtnBuy.Size = New System.Drawing.Size(180, 28)
		Me.BtnBuy.TabIndex = 55
		Me.BtnBuy.TabStop = False
		Me.BtnBuy.Text = "Buy"
		'
		'BtnSell
		'
		Me.BtnSell.AllowFocus = False
		Me.BtnSell.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(45, Byte), Integer))
		Me.BtnSell.Appearance.BackColor2 = System.Drawing.Color.DarkRed
		Me.BtnSell.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer), CType(CType(15, Byte), Integer))
		Me.BtnSell.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.BtnSell.Appearance.ForeColor = System.Drawing.Color.White
		Me.BtnSell.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.BtnSell.Appearance.Options.UseBackColor = True
		Me.BtnSell.Appearance.Options.UseBorderColor = True
		Me.BtnSell.Appearance.Options.UseFont = True
		Me.BtnSell.Appearance.Options.UseForeColor = True
		Me.BtnSell.AutoWidthInLayoutControl = True
		Me.BtnSell.Cursor = System.Windows.Forms.Cursors.Hand
		Me.BtnSell.Location = New System.Drawing.Point(69, 170)
		Me.BtnSell.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Office2003
		Me.BtnSell.LookAndFeel.UseDefaultLookAndFeel = False
		Me.BtnSell.Name = "BtnSell"
		Me.BtnSell.Size = New System.Drawing.Size(166, 28)
		Me.BtnSell.TabIndex = 56
		Me.BtnSell.TabStop = False
		Me.BtnSell.Text = "Sell"
		'
		'CmbBaseSymbol
		'
		Me.CmbBaseSymbol.EnterMoveNextControl = True
		Me.CmbBaseSymbol.Location = New System.Drawing.Point(69, 11)
		Me.CmbBaseSymbol.Name = "CmbBaseSymbol"
		Me.CmbBaseSymbol.Properties.AllowFocused = False
		Me.CmbBaseSymbol.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
		Me.CmbBaseSymbol.Properties.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold)
		Me.CmbBaseSymbol.Properties.Appearance.ForeColor = System.Drawing.Color.Gold
		Me.CmbBaseSymbol.Properties.Appearance.Options.UseFont = True
		Me.CmbBaseSymbol.Properties.Appearance.Options.UseForeColor = True
		Me.CmbBaseSymbol.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(43, Byte), Integer))
		Me.CmbBaseSymbol.Properties.AppearanceFocused.ForeColor = System.Drawing.Color.White
		Me.CmbBaseSymbol.Properties.AppearanceFocused.Options.UseBackColor = True
		Me.CmbBaseSymbol.Properties.AppearanceFocused.Options.UseForeColor = True
		Me.CmbBaseSymbol.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
		Me.CmbBaseSymbol.Properties.NullText = ""
		Me.CmbBaseSymbol.Size = New System.Drawing.Size(436, 22)
		Me.CmbBaseSymbol.TabIndex = 0
		'
		'LabelControl2
		'
		Me.LabelControl2.Location = New System.Drawing.Point(22, 16)
		Me.LabelControl2.Name = "LabelControl2"
		Me.LabelControl2.Size = New System.Drawing.Size(35, 13)
		Me.LabelControl2.TabIndex = 111
		Me.LabelControl2.Text = ""
		'
		'Txtvade
		'
		Me.Txtvade.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(63, Byte), Integer))
		Me.Txtvade.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.Txtvade.Appearance.ForeColor = System.Drawing.Color.White
		Me.Txtvade.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.Txtvade.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
		Me.Txtvade.Location = New System.Drawing.Point(291, 39)
		Me.Txtvade.Name = "Txtvade"
		Me.Txtvade.Padding = New System.Windows.Forms.Padding(5, 0, 0, 0)
		Me.Txtvade.Size = New System.Drawing.Size(205, 18)
		Me.Txtvade.TabIndex = 105
		Me.Txtvade.Text = ""
		'
		'LabelControl4
		'
		Me.LabelControl4.Location = New System.Drawing.Point(26, 42)
		Me.LabelControl4.Name = "LabelControl4"
		Me.LabelControl4.Size = New System.Drawing.Size(31, 13)
		Me.LabelControl4.TabIndex = 112
		Me.LabelControl4.Text = ""
		'
		'QuickButton5
		'
		Me.QuickButton5.AllowFocus = False
		Me.QuickButton5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(47, Byte), Integer), CType(CType(45, Byte), Integer))
		Me.QuickButton5.Appearance.BackColor2 = System.Drawing.Color.Red
		Me.QuickButton5.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(47, Byte), Integer))
		Me.QuickButton5.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.QuickButton5.Appearance.ForeColor = System.Drawing.Color.White
		Me.QuickButton5.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.QuickButton5.Appearance.Options.UseBackColor = True
		Me.QuickButton5.Appearance.Options.UseBorderColor = True
		Me.QuickButton5.Appearance.Options.UseFont = True
		Me.QuickButton5.Appearance.Options.UseForeColor = True
		Me.QuickButton5.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
		Me.QuickButton5.Location = New System.Drawing.Point(453, 66)
		Me.QuickButton5.Name = "txt5"
		Me.QuickButton5.Size = New System.Drawing.Size(53, 21)
		Me.QuickButton5.TabIndex = 117
		Me.QuickButton5.TabStop = False
		Me.QuickButton5.Text = ""
		'
		'QuickButton4
		'
		Me.QuickButton4.AllowFocus = False
		Me.QuickButton4.Appearance.BackColor = System.Drawing.Color.Gold
		Me.QuickButton4.Appearance.BackColor2 = System.Drawing.Color.DarkOrange
		Me.QuickButton4.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(47, Byte), Integer))
		Me.QuickButton4.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.QuickButton4.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.QuickButton4.Appearance.Options.UseBackColor = True
		Me.QuickButton4.Appearance.Options.UseBorderColor = True
		Me.QuickButton4.Appearance.Options.UseFont = True
		Me.QuickButton4.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
		Me.QuickButton4.Location = New System.Drawing.Point(403, 66)
		Me.QuickButton4.Name = "txt4"
		Me.QuickButton4.Size = New System.Drawing.Size(51, 21)
		Me.QuickButton4.TabIndex = 116
		Me.QuickButton4.TabStop = False
		Me.QuickButton4.Text = ""
		'
		'QuickButton3
		'
		Me.QuickButton3.AllowFocus = False
		Me.QuickButton3.Appearance.BackColor = System.Drawing.Color.Gold
		Me.QuickButton3.Appearance.BackColor2 = System.Drawing.Color.Orange
		Me.QuickButton3.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(47, Byte), Integer))
		Me.QuickButton3.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.QuickButton3.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.QuickButton3.Appearance.Options.UseBackColor = True
		Me.QuickButton3.Appearance.Options.UseBorderColor = True
		Me.QuickButton3.Appearance.Options.UseFont = True
		Me.QuickButton3.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
		Me.QuickButton3.Location = New System.Drawing.Point(353, 66)
		Me.QuickButton3.Name = "txt3"
		Me.QuickButton3.Size = New System.Drawing.Size(51, 21)
		Me.QuickButton3.TabIndex = 115
		Me.QuickButton3.TabStop = False
		Me.QuickButton3.Text = ""
		'
		'QuickButton2
		'
		Me.QuickButton2.AllowFocus = False
		Me.QuickButton2.Appearance.BackColor = System.Drawing.Color.Yellow
		Me.QuickButton2.Appearance.BackColor2 = System.Drawing.Color.Orange
		Me.QuickButton2.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(47, Byte), Integer))
		Me.QuickButton2.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.QuickButton2.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.QuickButton2.Appearance.Options.UseBackColor = True
		Me.QuickButton2.Appearance.Options.UseBorderColor = True
		Me.QuickButton2.Appearance.Options.UseFont = True
		Me.QuickButton2.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
		Me.QuickButton2.Location = New System.Drawing.Point(303, 66)
		Me.QuickButton2.Name = "txt2"
		Me.QuickButton2.Size = New System.Drawing.Size(51, 21)
		Me.QuickButton2.TabIndex = 114
		Me.QuickButton2.TabStop = False
		Me.QuickButton2.Text = ""
		'
		'QuickButton1
		'
		Me.QuickButton1.AllowFocus = False
		Me.QuickButton1.Appearance.BackColor = System.Drawing.Color.Yellow
		Me.QuickButton1.Appearance.BackColor2 = System.Drawing.Color.Gold
		Me.QuickButton1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(36, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(47, Byte), Integer))
		Me.QuickButton1.Appearance.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.QuickButton1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.QuickButton1.Appearance.Options.UseBackColor = True
		Me.QuickButton1.Appearance.Options.UseBorderColor = True
		Me.QuickButton1.Appearance.Options.UseFont = True
		Me.QuickButton1.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.Office2003
		Me.QuickButton1.Location = New System.Drawing.Point(253, 66)
		Me.QuickButton1.Name = "txt1"
		Me.QuickButton1.Size = New System.Drawing.Size(51, 21)
		Me.QuickButton1.TabIndex = 113
		Me.QuickButton1.TabStop = False
		Me.QuickButton1.Text = ""
		'
		'LabelControl8
		'
		Me.LabelControl8.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(20, Byte), Integer))
		Me.LabelControl8.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(24, Byte), Integer))
		Me.LabelControl8.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(63, Byte), Integer))
		Me.LabelControl8.Appearance.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.LabelControl8.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.LabelControl8.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.LabelControl8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
		Me.LabelControl8.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
		Me.LabelControl8.Location = New System.Drawing.Point(9, 23)
		Me.LabelControl8.Name = "LabelControl8"
		Me.LabelControl8.Size = New System.Drawing.Size(512, 59)
		Me.LabelControl8.TabIndex = 113
		Me.LabelControl8.Text = resources.GetString("LabelControl8.Text")
		'
		'LabelControl5
		'
		Me.LabelControl5.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(18, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(20, Byte), Integer))
		Me.LabelControl5.Appearance.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(24, Byte), Integer))
		Me.LabelControl5.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(25, Byte), Integer), CType(CType(26, Byte), Integer), CType(CType(28, Byte), Integer))
		Me.LabelControl5.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.LabelControl5.Appearance.ForeColor = System.Drawing.Color.Gold
		Me.LabelControl5.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.BackwardDiagonal
		Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.LabelControl5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.LabelControl5.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
		Me.LabelControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
		Me.LabelControl5.Location = New System.Drawing.Point(9, 5)
		Me.LabelControl5.Name = "LabelControl5"
		Me.LabelControl5.Size = New System.Drawing.Size(512, 18)
		Me.LabelControl5.TabIndex = 125
		Me.LabelControl5.Text = ""
		'
		'LabelControl1
		'
		Me.LabelControl1.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(50, Byte), Integer), CType(CType(52, Byte), Integer), CType(CType(63, Byte), Integer))
		Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
		Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
		Me.LabelControl1.LineVisible = True
		Me.LabelControl1.Location = New System.Drawing.Point(-1, 138)
		Me.LabelControl1.Name = "LabelControl1"
		Me.LabelControl1.Size = New System.Drawing.Size(506, 10)
		Me.LabelControl1.TabIndex = 127
		'
		'PanelControl1
		'
		Me.PanelControl1.Controls.Add(Me.LabelControl10)
		Me.PanelControl1.Controls.Add(Me.LabelControl9)
		Me.PanelControl1.Controls.Add(Me.LabelControl6)
		Me.PanelControl1.Controls.Add(Me.lblbuy)
		Me.PanelControl1.Controls.Add(Me.lblsell)
		Me.PanelControl1.Controls.Add(Me.LabelControl2)
		Me.PanelControl1.Controls.Add(Me.CmbBaseSymbol)
		Me.PanelControl1.Controls.Add(Me.BtnBuy)
		Me.PanelControl1.Controls.Add(Me.TxtAmount)
		Me.PanelControl1.Controls.Add(Me.LabelControl4)
		Me.PanelControl1.Controls.Add(Me.BtnSell)
		Me.PanelControl1.Controls.Add(Me.LabelControl3)
		Me.PanelControl1.Controls.Add(Me.QuickButton1)
		Me.PanelControl1.Controls.Add(Me.TxtDescription)
		Me.PanelControl1.Controls.Add(Me.LabelControl1)
		Me.PanelControl1.Controls.Add(Me.QuickButton2)
		Me.PanelControl1.Controls.Add(Me.LblInformations)
		Me.PanelControl1.Controls.Add(Me.LabelControl7)
		Me.PanelControl1.Controls.Add(Me.Txtvade)
		Me.PanelControl1.Controls.Add(Me.QuickButton3)
		Me.PanelControl1.Controls.Add(Me.QuickButton5)
		Me.PanelControl1.Controls.Add(Me.QuickButton4)
		Me.PanelControl1.Controls.Add(Me.CmbCurrentSymbol)
		Me.PanelControl1.Location = New System.Drawing.Point(9, 96)
		Me.PanelControl1.Name = "PanelControl1"
		Me.PanelControl1.Size = New System.Drawing.Size(512, 221)
		Me.PanelControl1.TabIndex = 132
		'
		'LabelControl10
		'
		Me.LabelControl10.Location = New System.Drawing.Point(255, 42)
		Me.LabelControl10.Name = "LabelControl10"
		Me.LabelControl10.Size = New System.Drawing.Size(31, 13)
		Me.LabelControl10.TabIndex = 132
		Me.LabelControl10.Text = "Cotation"
		'
		'LabelControl9
		'
		Me.LabelControl9.Location = New System.Drawing.Point(253, 93)
		Me.LabelControl9.Name = "LabelControl9"
		Me.LabelControl9.Size = New System.Drawing.Size(23, 13)
		Me.LabelControl9.TabIndex = 131
		Me.LabelControl9.Text = "Expiry"
		'
		'LabelControl6
		'
		Me.LabelControl6.Location = New System.Drawing.Point(27, 93)
		Me.LabelControl6.Name = "LabelControl6"
		Me.LabelControl6.Size = New System.Drawing.Size(30, 13)
		Me.LabelControl6.TabIndex = 130
		Me.LabelControl6.Text = ""
		'
		'lblbuy
		'
		Me.lblbuy.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(38, Byte), Integer))
		Me.lblbuy.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(70, Byte), Integer))
		Me.lblbuy.Appearance.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblbuy.Appearance.ForeColor = System.Drawing.Color.White
		Me.lblbuy.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.lblbuy.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.lblbuy.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
		Me.lblbuy.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
		Me.lblbuy.Location = New System.Drawing.Point(292, 88)
		Me.lblbuy.Name = "lblbuy"
		Me.lblbuy.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
		Me.lblbuy.Size = New System.Drawing.Size(214, 22)
		Me.lblbuy.TabIndex = 129
		Me.lblbuy.Text = ""
		'
		'lblsell
		'
		Me.lblsell.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(37, Byte), Integer), CType(CType(37, Byte), Integer), CType(CType(38, Byte), Integer))
		Me.lblsell.Appearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(67, Byte), Integer), CType(CType(67, Byte), Integer), CType(CType(70, Byte), Integer))
		Me.lblsell.Appearance.Font = New System.Drawing.Font("", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
		Me.lblsell.Appearance.ForeColor = System.Drawing.Color.White
		Me.lblsell.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
		Me.lblsell.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
		Me.lblsell.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
		Me.lblsell.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
		Me.lblsell.Location = New System.Drawing.Point(69, 88)
		Me.lblsell.Name = "lblsell"
		Me.lblsell.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
		Me.lblsell.Size = New System.Drawing.Size(175, 22)
		Me.lblsell.TabIndex = 128
		Me.lblsell.Text = ""
		'
		'NtAlert
		'
		'
		'MarketOrder
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(530, 324)
		Me.Controls.Add(Me.PanelControl1)
		Me.Controls.Add(Me.LabelControl5)
		Me.Controls.Add(Me.LabelControl8)
		Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Glow
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.LookAndFeel.SkinName = "Office 2010 Black"
		Me.LookAndFeel.UseDefaultLookAndFeel = False
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "MarketOrder"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "MarketOrder"
		Me.TopMost = True
		CType(Me.CmbCurrentSymbol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TxtAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.TxtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.CmbBaseSymbol.Properties, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
		Me.PanelControl1.ResumeLayout(False)
		Me.PanelControl1.PerformLayout()
		Me.ResumeLayout(False)

	End Sub

#End Region

End Class
End Namespace
