' Stand-in for the Infragistics tab control, which is not available here: a Windows Forms
' TabControl whose pages are the tab page controls, each titled by the tab that shows it.

Namespace UltraWinTabs
    Public Enum TabOrientation
        [Default]
        LeftTop
    End Enum

    Public Enum TextOrientation
        [Default]
        Horizontal
    End Enum
End Namespace

Namespace UltraWinTabControl
    Public Enum ViewStyle
        [Default]
        Office2007
    End Enum

    Public Class UltraTabPageControl
        Inherits TabPage
    End Class

    ''' <summary>The page of the controls that every tab shares: it is no tab of its own.</summary>
    Public Class UltraTabSharedControlsPage
        Inherits TabPage
    End Class

    Public Class UltraTab
        Public Property TabPage As UltraTabPageControl
        Public Property Text As String
    End Class

    Public Class UltraTabsCollection
        Inherits System.Collections.ObjectModel.Collection(Of UltraTab)

        Public Sub AddRange(tabs() As UltraTab)
            For Each tab As UltraTab In tabs
                Add(tab)
                tab.TabPage.Text = tab.Text
            Next
        End Sub
    End Class

    Public Class UltraTabControl
        Inherits TabControl
        Implements System.ComponentModel.ISupportInitialize

        Private paginaCompartida As UltraTabSharedControlsPage

        Public ReadOnly Property Tabs As New UltraTabsCollection
        Public Property TabOrientation As UltraWinTabs.TabOrientation
        Public Property TextOrientation As UltraWinTabs.TextOrientation
        Public Property ViewStyle As ViewStyle

        Public Property SharedControlsPage As UltraTabSharedControlsPage
            Get
                Return paginaCompartida
            End Get
            Set(value As UltraTabSharedControlsPage)
                paginaCompartida = value
                TabPages.Remove(value)
            End Set
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
