' Stand-in for the Infragistics grid, which is not available here: a Windows Forms DataGridView
' that shows the rows of the table its first band names, with that band's hidden columns hidden.
' The layout settings that the window's Designer file sets are only held.

Namespace UltraWinGrid
    Public Enum SortIndicator
        [Default]
        Ascending
    End Enum

    Public Enum AllowAddNew
        [Default]
        Yes
    End Enum

    Public Enum AllowColMoving
        [Default]
        WithinBand
    End Enum

    Public Enum AllowColSizing
        [Default]
        Free
    End Enum

    Public Enum AllowColSwapping
        [Default]
        WithinBand
    End Enum

    Public Enum CellClickAction
        [Default]
        EditAndSelectText
    End Enum

    Public Enum HeaderClickAction
        [Default]
        SortMulti
    End Enum

    Public Enum RowSizing
        [Default]
        Free
    End Enum

    Public Enum ScrollBounds
        [Default]
        ScrollToFill
    End Enum

    Public Enum ScrollStyle
        [Default]
        Immediate
    End Enum

    Public Class ColumnHeader
        Public Property VisiblePosition As Integer
    End Class

    Public Class UltraGridColumn
        Public ReadOnly Property Key As String
        Public ReadOnly Property Header As New ColumnHeader
        Public Property Hidden As Boolean
        Public Property Width As Integer

        Public Sub New(key As String)
            Me.Key = key
        End Sub

        ''' <summary>
        ''' The band index, value list and sort settings are ignored here, so no column is sorted,
        ''' unlike Infragistics.
        ''' </summary>
        Public Sub New(key As String, bandIndex As Integer, valueList As Object, sortIndex As Integer, sortIndicator As SortIndicator, hidden As Boolean)
            Me.Key = key
            Me.Hidden = hidden
        End Sub
    End Class

    Public Class UltraGridBand
        Public ReadOnly Property Key As String
        Public ReadOnly Property Columns As New ArrayList

        Public Sub New(key As String, parentIndex As Integer)
            Me.Key = key
        End Sub
    End Class

    Public Class GroupByBox
        Public Property Appearance As Appearance
        Public Property BandLabelAppearance As Appearance
        Public Property PromptAppearance As Appearance
        Public Property BorderStyle As UIElementBorderStyle
    End Class

    Public Class UltraGridOverride
        Public Property ActiveCellAppearance As Appearance
        Public Property ActiveRowAppearance As Appearance
        Public Property CardAreaAppearance As Appearance
        Public Property CellAppearance As Appearance
        Public Property GroupByRowAppearance As Appearance
        Public Property HeaderAppearance As Appearance
        Public Property RowAppearance As Appearance
        Public Property TemplateAddRowAppearance As Appearance
        Public Property AllowAddNew As AllowAddNew
        Public Property AllowColMoving As AllowColMoving
        Public Property AllowColSizing As AllowColSizing
        Public Property AllowColSwapping As AllowColSwapping
        Public Property AllowDelete As DefaultableBoolean
        Public Property AllowUpdate As DefaultableBoolean
        Public Property BorderStyleCell As UIElementBorderStyle
        Public Property BorderStyleRow As UIElementBorderStyle
        Public Property CellClickAction As CellClickAction
        Public Property CellPadding As Integer
        Public Property HeaderClickAction As HeaderClickAction
        Public Property HeaderStyle As HeaderStyle
        Public Property RowSelectors As DefaultableBoolean
        Public Property RowSizing As RowSizing
    End Class

    Public Class UltraGridLayout
        Public Property Appearance As Appearance
        Public ReadOnly Property BandsSerializer As New List(Of UltraGridBand)
        Public Property BorderStyle As UIElementBorderStyle
        Public Property CaptionVisible As DefaultableBoolean
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public Property MaxColScrollRegions As Integer
        Public Property MaxRowScrollRegions As Integer
        Public ReadOnly Property Override As New UltraGridOverride
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
    End Class

    Public Class UltraGrid
        Inherits DataGridView
        Implements System.ComponentModel.ISupportInitialize

        Public ReadOnly Property DisplayLayout As New UltraGridLayout

        Public Sub New()
            ' The grid is read-only with no add row whatever Override says, unlike Infragistics,
            ' where AllowAddNew and AllowUpdate decide this.
            AllowUserToAddRows = False
            [ReadOnly] = True
        End Sub

        ''' <summary>The row the user is on; Nothing while no row is active.</summary>
        Public ReadOnly Property ActiveRow As DataGridViewRow
            Get
                Return CurrentRow
            End Get
        End Property

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        ''' <summary>The first band's key names the table of the data source that the grid shows.</summary>
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            ' Only the first band's table is shown in this stub, and later bands never appear as
            ' child rows as in Infragistics.
            If DisplayLayout.BandsSerializer.Count > 0 Then DataMember = DisplayLayout.BandsSerializer(0).Key
        End Sub

        Protected Overrides Sub OnDataBindingComplete(e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            For Each band As UltraGridBand In DisplayLayout.BandsSerializer
                For Each columna As UltraGridColumn In band.Columns
                    ' Header.VisiblePosition is never applied here, so columns keep the table's
                    ' order, unlike Infragistics.
                    If Columns.Contains(columna.Key) Then
                        Columns(columna.Key).Visible = Not columna.Hidden
                        If columna.Width > 0 Then Columns(columna.Key).Width = columna.Width
                    End If
                Next
            Next
        End Sub
    End Class
End Namespace
