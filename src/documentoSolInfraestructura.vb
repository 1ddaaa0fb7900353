Imports Infragistics.Win.UltraWinGrid
Imports MdlGeneralesEX
Imports MdlGeneralesEX.mdlGenerales
Imports MdlGeneralesEX.WSNITV2ControlEJB
Imports MdlGeneralesEX.WSBUQUEV2ControlEJB
Imports MdlGeneralesEX.WSCiudadV2ControlEJB


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class documentoSolInfraestructura
    Inherits MdlGeneralesEX.DefaultForm
    Implements MFB

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents UltraLabel57 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel56 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel55 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel54 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel53 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel63 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblct As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblpv As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel67 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblpf As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel69 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel68 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblpuertofijo As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblembarque As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblmuellaje As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblatraqesp As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblatraqnoesp As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblcuotadiaria As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblpuertovariable As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel74 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel73 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel72 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel71 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraGrid1 As Infragistics.Win.UltraWinGrid.UltraGrid
    Friend WithEvents lblPersonalidad As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraLabel8 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents UltraTabPageControl6 As Infragistics.Win.UltraWinTabControl.UltraTabPageControl
    Friend WithEvents UltraFormattedTextEditor1 As Infragistics.Win.FormattedLinkLabel.UltraFormattedTextEditor
    Friend WithEvents lblmon3 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblmon2 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents lblmon1 As Infragistics.Win.Misc.UltraLabel
    Friend WithEvents DS_Auxiliar As DS_Auxiliar
    Friend WithEvents SOLINFRAESTRUCTURACARGABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SOL_INFRAESTRUCTURA_CARGADataTable As DS_Auxiliar.SOL_INFRAESTRUCTURA_CARGADataTable
    Friend WithEvents UltraDataSource1 As Infragistics.Win.UltraWinDataSource.UltraDataSource
    ''' <summary>
    ''' Unlike the other lbl fields, which are UltraLabel controls, these two are UltraTextEditor
    ''' controls. Code that reads or sets them works with an editor rather than a label.
    ''' </summary>
    Friend WithEvents lblcargaexpo As Infragistics.Win.UltraWinEditors.UltraTextEditor
    Friend WithEvents lblcargaimpo As Infragistics.Win.UltraWinEditors.UltraTextEditor

    ''' <summary>
    ''' Starts as a fresh Object instead of Nothing, so it is not Nothing until code assigns it
    ''' something else.
    ''' </summary>
    Dim objParent As Object = New Object()
    ''' <summary>
    ''' Until assigned, this holds the enum's zero-valued member, because enum fields default to
    ''' zero.
    ''' </summary>
    Dim ppTipoRolDocumento As mdlGenerales.enumRolesUsuario
    ''' <summary>
    ''' Both trip fields start at zero. Code that reads them should treat zero as the state before
    ''' any value has been set.
    ''' </summary>
    Dim pViaje As Integer = 0
    Dim pViaje2 As Integer = 0
    ''' <summary>
    ''' In Visual Basic the 1 is the upper bound, so this array has two slots, resp(0) and resp(1).
    ''' Both are Nothing until filled.
    ''' </summary>
    Dim resp(1) As MdlGeneralesEX.WSEDIV2ControlEJB.ClsSolInfraRespuesta

    ''' <summary>
    ''' InitializeComponent builds the designer-declared controls and data components. Any code that
    ''' touches those fields must run after this call, or it will find them still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' The debugger steps over this method instead of stopping inside it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base class is disposed even when releasing the
        ' components throws.
        Try
            ' The container is released only on explicit disposal. When disposing is False, other
            ' managed objects must not be touched. The Nothing check covers a form whose designer
            ' never created the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs last, after the form's own container is released, so the DefaultForm base
            ' can free what it holds.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
