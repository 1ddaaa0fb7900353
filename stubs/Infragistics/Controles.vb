' Stand-in for the Infragistics labels, group boxes, editors and tooltips, which are not available
' here: thin subclasses of the Windows Forms controls with only the members the window sets.

Namespace Misc
    Public Class UltraLabel
        Inherits Label
    End Class

    Public Class UltraGroupBox
        Inherits GroupBox
        Implements System.ComponentModel.ISupportInitialize

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace UltraWinEditors
    Public Class UltraTextEditor
        Inherits TextBox
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>
        ''' Appearance and DisplayStyle are only held in this stub and change nothing on screen,
        ''' unlike Infragistics, where they style the editor.
        ''' </summary>
        Public Property Appearance As Appearance
        Public Property DisplayStyle As EmbeddableElementDisplayStyle

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraDateTimeEditor
        Inherits DateTimePicker
        Implements System.ComponentModel.ISupportInitialize

        Public Property DisplayStyle As EmbeddableElementDisplayStyle
        ''' <summary>
        ''' ReadOnly is only stored here, so the picker stays editable, unlike Infragistics, where a
        ''' read-only editor refuses changes.
        ''' </summary>
        Public Property [ReadOnly] As Boolean

        Public Property DateTime As Date
            Get
                Return Value
            End Get
            Set(value As Date)
                Me.Value = value
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace FormattedLinkLabel
    ''' <summary>Shows its Value as read-only text.</summary>
    Public Class UltraFormattedTextEditor
        Inherits TextBox

        Public Shadows Property BorderStyle As UIElementBorderStyle
        Public Property DisplayStyle As EmbeddableElementDisplayStyle

        Public Sub New()
            Multiline = True
            [ReadOnly] = True
        End Sub

        Public Property Value As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                ' Any formatting markup is shown as plain characters in this stub, unlike
                ' Infragistics, which renders it.
                Text = CStr(value)
            End Set
        End Property
    End Class
End Namespace

Namespace UltraWinToolTip
    Public Class UltraToolTipManager
        Inherits System.ComponentModel.Component

        Public Property ContainingControl As Control

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
    End Class
End Namespace

Namespace UltraWinDataSource
    Public Class UltraDataSource
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property Band As New UltraDataBand

        Public Sub New(container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class UltraDataBand
        Public Property Key As String
        Public ReadOnly Property Columns As New ArrayList
    End Class

    Public Class UltraDataColumn
        Public ReadOnly Property Key As String
        Public Property [ReadOnly] As DefaultableBoolean

        Public Sub New(key As String)
            Me.Key = key
        End Sub
    End Class
End Namespace
