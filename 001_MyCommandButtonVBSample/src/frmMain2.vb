Option Explicit On

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain2
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmdDropDown3 As Namtuk.MyCommandButtonNET
    Friend WithEvents cmdDropDown2 As Namtuk.MyCommandButtonNET
    Friend WithEvents cmdDropDown1 As Namtuk.MyCommandButtonNET
    Friend WithEvents lblMode_DropDown As System.Windows.Forms.Label
    Friend WithEvents MyCommandButton19 As Namtuk.MyCommandButtonNET
    Friend WithEvents MyCommandButton18 As Namtuk.MyCommandButtonNET
    Friend WithEvents MyCommandButton17 As Namtuk.MyCommandButtonNET
    Friend WithEvents MyCommandButton16 As Namtuk.MyCommandButtonNET
    Friend WithEvents lblMode_Toggle As System.Windows.Forms.Label
    Friend WithEvents lblMode_Intro As System.Windows.Forms.Label
    Friend WithEvents pnlImage As System.Windows.Forms.Panel
    Friend WithEvents lblImage_Position As System.Windows.Forms.Label
    Friend WithEvents MyCommandButton32 As Namtuk.MyCommandButtonNET
    Friend WithEvents MyCommandButton30 As Namtuk.MyCommandButtonNET
    Friend WithEvents lblImage_Strech As System.Windows.Forms.Label
    Friend WithEvents MyCommandButton24 As Namtuk.MyCommandButtonNET
    Friend WithEvents lblImage_Effects As System.Windows.Forms.Label
    Friend WithEvents MyCommandButton38 As Namtuk.MyCommandButtonNET
    Friend WithEvents lblImage_States As System.Windows.Forms.Label
    Friend WithEvents lblImage_Intro As System.Windows.Forms.Label

    ''' <summary>
    ''' Section identifiers, one per panel; the same as the C# sample's frmMain2.ecFrame.
    ''' </summary>
    Public Enum ecFrame
        ecMain = 0
        ecAppearanceV2
        ecAppearance
        ecMode
        ecImage
        ecText
        ecToolTip
        ecOther
    End Enum

    ''' <summary>
    ''' Field initializers run before the rest of the constructor body, so the current frame is
    ''' already ecMain by the time InitializeComponent builds the controls.
    ''' </summary>
    Private _FrameId As ecFrame = ecFrame.ecMain

    ''' <summary>
    ''' InitializeComponent has to run first. Every WithEvents field below is Nothing until it does,
    ''' and Handles clauses only attach once a field is assigned.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is still disposed if releasing a component
        ' throws, so the window handle is not leaked.
        Try
            ' Managed components are released only when disposing is True. On the finalizer path
            ' disposing is False, and other objects may already be finalized. The Nothing check
            ' covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs last so the base class tears down the form only after the contained
            ' components are gone.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
