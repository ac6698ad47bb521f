' Stand-in for DevExpress.XtraEditors (see README.md): each editor is the WinForms control it stands
' for (TextEdit a TextBox, SpinEdit a NumericUpDown, CheckEdit a CheckBox, SimpleButton a Button),
' with EditValue for data binding and the Properties the designers set.

Namespace DevExpress.XtraEditors

    ''' <summary>A TextBox whose EditValue is its text (Nothing and DBNull show as empty).</summary>
    Public Class TextEdit
        Inherits TextBox

        Public Sub New()
            Properties = New Repository.RepositoryItemTextEdit(Me)
        End Sub

        Public ReadOnly Property Properties As Repository.RepositoryItemTextEdit

        ''' <summary>The inner text box: the editor itself.</summary>
        Public ReadOnly Property MaskBox As TextBox
            Get
                Return Me
            End Get
        End Property

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
            End Set
        End Property

        Public Event EditValueChanged As EventHandler

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent EditValueChanged(Me, e)
            If Not Focused Then PostCodeChange()
        End Sub

        ''' <summary>
        ''' Text set by code while the editor has no focus goes to its bound field now: .NET's BindingSource.EndEdit
        ''' takes such a change from the control, Mono's does not. A value the binding itself shows is left alone.
        ''' </summary>
        Private Sub PostCodeChange()
            For Each b As Binding In DataBindings
                Dim manager = b.BindingManagerBase
                If manager Is Nothing OrElse manager.Position < 0 Then Continue For
                Dim value = manager.GetItemProperties().Find(b.BindingMemberInfo.BindingField, True)?.GetValue(manager.Current)
                If Text <> If(value Is Nothing OrElse IsDBNull(value), "", value.ToString()) Then b.WriteValue()
            Next
        End Sub
    End Class

    ''' <summary>A NumericUpDown over any Decimal; EditValue Nothing or DBNull reads as 0.</summary>
    Public Class SpinEdit
        Inherits NumericUpDown

        Public Sub New()
            Minimum = Decimal.MinValue
            Maximum = Decimal.MaxValue
            Properties = New Repository.RepositoryItemSpinEdit(Me)
        End Sub

        Public ReadOnly Property Properties As Repository.RepositoryItemSpinEdit

        Public Property EditValue As Object
            Get
                Return Value
            End Get
            Set(value As Object)
                Me.Value = If(value Is Nothing OrElse IsDBNull(value), 0D, CDec(value))
            End Set
        End Property

        Public Event EditValueChanged As EventHandler

        Protected Overrides Sub OnValueChanged(e As EventArgs)
            MyBase.OnValueChanged(e)
            RaiseEvent EditValueChanged(Me, e)
        End Sub

        ''' <summary>The typed number is the value once the editor is left: before its Leave handlers and the next control's Click.</summary>
        Protected Overrides Sub OnLeave(e As EventArgs)
            ParseEditText()
            MyBase.OnLeave(e)
        End Sub

        ''' <summary>Shows the value as it is (12.5, 3), not rounded to DecimalPlaces.</summary>
        Protected Overrides Sub UpdateEditText()
            ChangingText = True
            Text = Value.ToString()
        End Sub
    End Class

    ''' <summary>A CheckBox whose caption is Properties.Caption.</summary>
    Public Class CheckEdit
        Inherits CheckBox

        Public Sub New()
            Properties = New Repository.RepositoryItemCheckEdit(Me)
        End Sub

        Public ReadOnly Property Properties As Repository.RepositoryItemCheckEdit
        Public Property MenuManager As Object
    End Class

    ''' <summary>A Button with the image, flat style and tool tip the designers give it.</summary>
    Public Class SimpleButton
        Inherits Button

        Private toolTipText As String
        Private tip As ToolTip

        Public Sub New()
            Appearance = New Utils.AppearanceObject(Me)
            ImageOptions = New Utils.ImageOptions(Me)
        End Sub

        Public ReadOnly Property Appearance As Utils.AppearanceObject
        Public ReadOnly Property ImageOptions As Utils.ImageOptions

        Public Property ButtonStyle As XtraEditors.Controls.BorderStyles
            Get
                Return If(FlatStyle = FlatStyle.Flat, XtraEditors.Controls.BorderStyles.Flat, XtraEditors.Controls.BorderStyles.Default)
            End Get
            Set(value As XtraEditors.Controls.BorderStyles)
                FlatStyle = If(value = XtraEditors.Controls.BorderStyles.Flat, FlatStyle.Flat, FlatStyle.Standard)
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return toolTipText
            End Get
            Set(value As String)
                toolTipText = value
                If tip Is Nothing Then tip = New ToolTip()
                tip.SetToolTip(Me, value)
            End Set
        End Property

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing AndAlso tip IsNot Nothing Then tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A bordered Panel.</summary>
    Public Class PanelControl
        Inherits Panel
        Implements ComponentModel.ISupportInitialize

        Public Sub New()
            BorderStyle = BorderStyle.FixedSingle
        End Sub

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A horizontal line across the middle of its bounds.</summary>
    Public Class SeparatorControl
        Inherits Control
        Implements ComponentModel.ISupportInitialize

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim y = ClientSize.Height \ 2
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, y, ClientSize.Width, y)
        End Sub

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        [Default]
        Flat
        NoBorder
    End Enum

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Class EditorButton
        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public ReadOnly Property Kind As ButtonPredefines
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>Settings of an editor; Appearance.Font applies to the editor that owns them.</summary>
    Public Class RepositoryItem
        Inherits ComponentModel.Component
        Implements ComponentModel.ISupportInitialize

        Public Sub New(Optional owner As Control = Nothing)
            Me.Owner = owner
            Appearance = New Utils.AppearanceObject(owner)
        End Sub

        Protected ReadOnly Property Owner As Control
        Public ReadOnly Property Appearance As Utils.AppearanceObject
        Public Property Name As String

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub

        Public ReadOnly Property Mask As New MaskProperties
    End Class

    ''' <summary>The mask the designer names; with no mask type set it restricts nothing.</summary>
    Public Class MaskProperties
        Public Property EditMask As String
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItem

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub

        Public ReadOnly Property Buttons As New List(Of XtraEditors.Controls.EditorButton)
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub

        Public Property Caption As String
            Get
                Return Owner.Text
            End Get
            Set(value As String)
                Owner.Text = value
            End Set
        End Property
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItem
    End Class

    Public Class RepositoryItemZoomTrackBar
        Inherits RepositoryItem

        Public Property Alignment As Utils.VertAlignment
        Public Property AllowFocused As Boolean
        Public Property BorderStyle As XtraEditors.Controls.BorderStyles
        Public Property Maximum As Integer
    End Class

End Namespace
