' Stand-in for the DevExpress 14.1 UI library (not served by any registry), written from the calls
' that src/ makes. Each control is the Windows Forms control that does its work; appearance settings
' (fonts, colours, text alignment) are passed on to that control, and a skin whose name ends in
' "Black" is drawn plainly as a dark form with light text. There is no skin engine.

Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors

    Public Enum FormBorderEffect
        [Default]
        Glow
    End Enum

    Public Enum LabelAutoSizeMode
        [Default]
        None
    End Enum

    Public Class XtraForm
        Inherits Form

        ''' <summary>
        ''' Stored only; this stub draws no glow around the form, unlike DevExpress, where Glow
        ''' paints a glowing border.
        ''' </summary>
        Public Property FormBorderEffect As FormBorderEffect
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel(Me)
    End Class

    Public Class TextEdit
        Inherits TextBox

        Public Event EditValueChanged As EventHandler
        Public Property EnterMoveNextControl As Boolean
        Public ReadOnly Property Properties As Repository.RepositoryItem

        Public Sub New()
            Properties = New Repository.RepositoryItem(Me)
        End Sub

        Public Overridable Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = Convert.ToString(value, CultureInfo.CurrentCulture)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, e)
        End Sub
    End Class

    ''' <summary>A text box for a number: Value is the Decimal typed in, 0 while the text is none.</summary>
    Public Class CalcEdit
        Inherits TextEdit

        Public Property Value As Decimal
            Get
                Dim result As Decimal
                Decimal.TryParse(Text, NumberStyles.Number, CultureInfo.CurrentCulture, result)
                Return result
            End Get
            Set(value As Decimal)
                Text = value.ToString(CultureInfo.CurrentCulture)
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Me.Value = Convert.ToDecimal(value, CultureInfo.CurrentCulture)
            End Set
        End Property
    End Class

    Public Class ComboBoxEdit
        Inherits ComboBox

        Public Property EnterMoveNextControl As Boolean
        Public ReadOnly Property Properties As Repository.RepositoryItem

        Public Sub New()
            Properties = New Repository.RepositoryItem(Me)
        End Sub

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = Convert.ToString(value, CultureInfo.CurrentCulture)
            End Set
        End Property
    End Class

    Public Class LookUpEdit
        Inherits ComboBoxEdit
    End Class

    Public Class LabelControl
        Inherits Label

        Public ReadOnly Property Appearance As New Utils.AppearanceObject(Me)
        Private lineVisibleValue As Boolean

        Public Sub New()
            AutoSize = True
        End Sub

        ''' <summary>None keeps the size that the designer gives; otherwise the label fits its text.</summary>
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return If(AutoSize, LabelAutoSizeMode.Default, LabelAutoSizeMode.None)
            End Get
            Set(value As LabelAutoSizeMode)
                AutoSize = value <> LabelAutoSizeMode.None
            End Set
        End Property

        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return If(MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None, BorderStyles.NoBorder, BorderStyles.Simple)
            End Get
            Set(value As BorderStyles)
                MyBase.BorderStyle = If(value = BorderStyles.Simple, System.Windows.Forms.BorderStyle.FixedSingle, System.Windows.Forms.BorderStyle.None)
            End Set
        End Property

        ''' <summary>Draws a horizontal line across the middle of the label.</summary>
        Public Property LineVisible As Boolean
            Get
                Return lineVisibleValue
            End Get
            Set(value As Boolean)
                lineVisibleValue = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If lineVisibleValue Then
                Using pen As New Pen(Color.FromArgb(90, ForeColor))
                    e.Graphics.DrawLine(pen, 0, Height \ 2, Width, Height \ 2)
                End Using
            End If
        End Sub
    End Class

    Public Class SimpleButton
        Inherits Button

        Public Property AllowFocus As Boolean = True
        Public Property AutoWidthInLayoutControl As Boolean
        Public Property ButtonStyle As BorderStyles
        Public ReadOnly Property Appearance As New Utils.AppearanceObject(Me)
        ''' <summary>
        ''' With no owner, a skin set on a button changes nothing in this stub, unlike DevExpress,
        ''' where the button is painted with the skin.
        ''' </summary>
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel(Nothing)
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
    End Enum

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Office2003
    End Enum

    Public Class EditorButton
        Public ReadOnly Property Kind As ButtonPredefines

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>The editor settings that the designer code sets through Properties.</summary>
    Public Class RepositoryItem
        Implements ISupportInitialize

        Private ReadOnly owner As Control
        Private textEditStyleValue As Controls.TextEditStyles

        Public Sub New(owner As Control)
            Me.owner = owner
            Appearance = New Utils.AppearanceObject(owner)
        End Sub

        Public Property AllowFocused As Boolean = True
        Public Property AllowNullInput As Utils.DefaultBoolean
        Public Property NullText As String
        Public ReadOnly Property Appearance As Utils.AppearanceObject
        Public ReadOnly Property AppearanceFocused As New Utils.AppearanceObject(Nothing)
        Public ReadOnly Property Buttons As New List(Of Controls.EditorButton)
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel(Nothing)
        ''' <summary>
        ''' The mask is stored but never applied, so any text can be typed, unlike DevExpress, where
        ''' EditMask limits what the editor accepts.
        ''' </summary>
        Public ReadOnly Property Mask As New MaskProperties

        ''' <summary>DisableTextEditor makes a combo box a drop-down list that takes no typing.</summary>
        Public Property TextEditStyle As Controls.TextEditStyles
            Get
                Return textEditStyleValue
            End Get
            Set(value As Controls.TextEditStyles)
                textEditStyleValue = value
                Dim combo As ComboBox = TryCast(owner, ComboBox)
                If combo IsNot Nothing Then
                    combo.DropDownStyle = If(value = Controls.TextEditStyles.DisableTextEditor, ComboBoxStyle.DropDownList, ComboBoxStyle.DropDown)
                End If
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class MaskProperties
        Public Property EditMask As String
        Public Property UseMaskAsDisplayFormat As Boolean
    End Class

End Namespace

Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Center
    End Enum

    Public Enum WordWrap
        [Default]
        Wrap
    End Enum

    Public Enum DefaultBoolean
        [True]
        [False]
        [Default]
    End Enum

    ''' <summary>Colours and font of a control; each one set is passed on to the control at once.</summary>
    Public Class AppearanceObject
        Private ReadOnly owner As Control
        Private backColorValue As Color
        Private foreColorValue As Color
        Private fontValue As Font

        Public Sub New(owner As Control)
            Me.owner = owner
            TextOptions = New TextOptions(owner)
        End Sub

        ''' <summary>
        ''' BackColor2, BorderColor and GradientMode are only stored, and nothing draws them, unlike
        ''' DevExpress, which paints a gradient from BackColor to BackColor2.
        ''' </summary>
        Public Property BackColor2 As Color
        Public Property BorderColor As Color
        Public Property GradientMode As Drawing2D.LinearGradientMode
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As TextOptions

        Public Property BackColor As Color
            Get
                Return backColorValue
            End Get
            Set(value As Color)
                backColorValue = value
                If owner IsNot Nothing Then owner.BackColor = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return foreColorValue
            End Get
            Set(value As Color)
                foreColorValue = value
                If owner IsNot Nothing Then owner.ForeColor = value
            End Set
        End Property

        Public Property Font As Font
            Get
                Return fontValue
            End Get
            Set(value As Font)
                fontValue = value
                If owner IsNot Nothing Then owner.Font = value
            End Set
        End Property
    End Class

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
    End Class

    Public Class TextOptions
        Private ReadOnly owner As Control
        Private hAlignmentValue As HorzAlignment

        Public Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Public Property WordWrap As WordWrap

        ''' <summary>Center centres a label's text.</summary>
        Public Property HAlignment As HorzAlignment
            Get
                Return hAlignmentValue
            End Get
            Set(value As HorzAlignment)
                hAlignmentValue = value
                Dim label As Label = TryCast(owner, Label)
                If label IsNot Nothing AndAlso value = HorzAlignment.Center Then
                    label.TextAlign = ContentAlignment.MiddleCenter
                End If
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Enum TouchUIMode
        [Default]
        [False]
    End Enum

    Public Enum LookAndFeelStyle
        Skin
        Office2003
    End Enum

    Public Class UserLookAndFeel
        Private ReadOnly owner As Control
        Private skinNameValue As String

        Public Sub New(owner As Control)
            Me.owner = owner
        End Sub

        Public Property Style As LookAndFeelStyle
        ''' <summary>
        ''' Stored only: SkinName takes effect in this stub even while this is True, whereas
        ''' DevExpress uses the default look and feel until it is set to False.
        ''' </summary>
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property TouchScaleFactor As Single
        Public Property TouchUIMode As TouchUIMode

        ''' <summary>A skin whose name ends in "Black" gives its control a dark back and light text.</summary>
        Public Property SkinName As String
            Get
                Return skinNameValue
            End Get
            Set(value As String)
                skinNameValue = value
                ' Any other name leaves the colours unchanged and draws no skin, unlike
                ' DevExpress, which paints the control with the named skin.
                If owner IsNot Nothing AndAlso value IsNot Nothing AndAlso value.EndsWith("Black", StringComparison.Ordinal) Then
                    owner.BackColor = Color.FromArgb(32, 33, 36)
                    owner.ForeColor = Color.Gainsboro
                End If
            End Set
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraBars.Alerter

    ''' <summary>
    ''' Empty, so it shows no alert windows, unlike DevExpress, whose AlertControl pops them up.
    ''' </summary>
    Public Class AlertControl
        Inherits Component
    End Class

End Namespace
