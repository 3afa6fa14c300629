' Runs a sample window that shows one section panel at a time, with a row of toggle-style menu
' buttons that switch between the sections. Each menu click stores the chosen section in _FrameId
' and then calls mDisplayFrame. mDisplayFrame hides every panel, clears every menu toggle, and
' then turns on only the matching pair. The load handler calls the same method, so the first view
' follows the starting value of _FrameId. Two other buttons quit the application or open a web
' page, and Dispose frees the designer's component container.
Option Explicit On

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain2
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses on this class attach directly to these controls' events.
    ''' </summary>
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
        ''' <summary>
        ''' ecMain is fixed at 0 and the rest count up in declaration order, so ecAppearanceV2 is 1
        ''' and ecAppearance is 2. Reordering or inserting members changes these numbers.
        ''' </summary>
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
    ''' Starting at ecMain means the form opens on the main panel with its menu button toggled on.
    ''' </summary>
    Private _FrameId As ecFrame = ecFrame.ecMain

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frmMain2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without this call, the panels and toggles would keep whatever visibility the designer
        ' gave them until the first menu click.
        mDisplayFrame()
    End Sub

    ''' <summary>
    ''' Shows the one panel selected by _FrameId and toggles on its menu button, after clearing
    ''' every panel and toggle, so at most one pair is ever on.
    ''' </summary>
    Private Sub mDisplayFrame()
        pnlMain.Visible = False
        pnlAppearanceV1.Visible = False
        pnlAppearanceV2.Visible = False
        pnlMode.Visible = False
        pnlImage.Visible = False
        pnlText.Visible = False
        pnlToolTip.Visible = False
        pnlOther.Visible = False

        cmdMenu_Main.ToggleValue = False
        cmdMenu_AppearanceV1.ToggleValue = False
        cmdMenu_AppearanceV2.ToggleValue = False
        cmdMenu_Type.ToggleValue = False
        cmdMenu_Images.ToggleValue = False
        cmdMenu_Text.ToggleValue = False
        cmdMenu_ToolTip.ToggleValue = False
        cmdMenu_More.ToggleValue = False

        ' There is no Case Else, so a value outside the enum leaves every panel hidden and every
        ' toggle off.
        Select Case _FrameId
            Case ecFrame.ecMain
                pnlMain.Visible = True
                cmdMenu_Main.ToggleValue = True
            Case ecFrame.ecAppearance
                pnlAppearanceV1.Visible = True
                cmdMenu_AppearanceV1.ToggleValue = True
            Case ecFrame.ecAppearanceV2
                pnlAppearanceV2.Visible = True
                cmdMenu_AppearanceV2.ToggleValue = True
            Case ecFrame.ecMode
                pnlMode.Visible = True
                cmdMenu_Type.ToggleValue = True
            Case ecFrame.ecImage
                pnlImage.Visible = True
                cmdMenu_Images.ToggleValue = True
            Case ecFrame.ecText
                pnlText.Visible = True
                cmdMenu_Text.ToggleValue = True
            Case ecFrame.ecToolTip
                pnlToolTip.Visible = True
                cmdMenu_ToolTip.ToggleValue = True
            Case ecFrame.ecOther
                pnlOther.Visible = True
                cmdMenu_More.ToggleValue = True
        End Select
    End Sub

    ''' <summary>
    ''' Each handler must set _FrameId before calling mDisplayFrame, because that method reads the
    ''' field. Clicking the button of the section already shown still reruns it and sets that
    ''' button's toggle back to True, whatever state the click left it in.
    ''' </summary>
    Private Sub cmdMenu_Main_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMenu_Main.Click
        _FrameId = ecFrame.ecMain
        mDisplayFrame()
    End Sub

    Private Sub cmdMenu_AppearanceV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMenu_AppearanceV1.Click
        _FrameId = ecFrame.ecAppearance
        mDisplayFrame()
    End Sub

    Private Sub cmdMenu_AppearanceV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMenu_AppearanceV2.Click
        _FrameId = ecFrame.ecAppearanceV2
        mDisplayFrame()
    End Sub

    ''' <summary>
    ''' The button names do not match the section names here and below: Type maps to ecMode, Images
    ''' to ecImage, and More to ecOther.
    ''' </summary>
    Private Sub cmdMenu_Type_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMenu_Type.Click
        _FrameId = ecFrame.ecMode
        mDisplayFrame()
    End Sub

    Private Sub cmdMenu_Images_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMenu_Images.Click
        _FrameId = ecFrame.ecImage
        mDisplayFrame()
    End Sub

    Private Sub cmdMenu_Text_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMenu_Text.Click
        _FrameId = ecFrame.ecText
        mDisplayFrame()
    End Sub

    Private Sub cmdMenu_ToolTip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMenu_ToolTip.Click
        _FrameId = ecFrame.ecToolTip
        mDisplayFrame()
    End Sub

    Private Sub cmdMenu_More_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMenu_More.Click
        _FrameId = ecFrame.ecOther
        mDisplayFrame()
    End Sub

    Private Sub cmdQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdQuit.Click
        ' Application.Exit ends the application's message loops and closes its forms, not just
        ' this one.
        System.Windows.Forms.Application.Exit()
    End Sub

    ''' <summary>
    ''' The price list and the source link open the same vendor page.
    ''' </summary>
    Private Sub cmdMenu_Order_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMenu_Order.Click, lblMain_Source.LinkClicked
        ' Process.Start with a web address hands it to the system's default handler, usually the
        ' browser.
        System.Diagnostics.Process.Start("http://www.vendor.example/mycommandbutton_DOTNET.aspx")
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the components throws.
        Try
            ' When disposing is False, the call comes from finalization, so the managed components
            ' are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
