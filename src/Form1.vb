' A partial Windows Forms window class that declares designer-managed controls (link labels,
' buttons, labels, a combo box, a panel, a tab page and an open-file dialog) together with
' form-level fields for position and scaling values. It also declares a native call into the
' Desktop Window Manager to extend the window frame into the client area, with the matching
' margins structure. The constructor builds the controls, and disposal releases the component
' container before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents _9 As System.Windows.Forms.LinkLabel
    Friend WithEvents _10 As System.Windows.Forms.LinkLabel
    Friend WithEvents _8 As System.Windows.Forms.LinkLabel
    Friend WithEvents _7 As System.Windows.Forms.LinkLabel
    Friend WithEvents _6 As System.Windows.Forms.LinkLabel
    Friend WithEvents _12 As System.Windows.Forms.LinkLabel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents ch13 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch14 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch15 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch16 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch17 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch18 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch19 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch20 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch21 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch22 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch23 As System.Windows.Forms.LinkLabel
    Friend WithEvents ch24 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel4 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel7 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel8 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel9 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel10 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel11 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel12 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel13 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel14 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel15 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel16 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel17 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel18 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel19 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel20 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel21 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel22 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel23 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel24 As System.Windows.Forms.LinkLabel
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label

    ''' <summary>
    ''' Starts at 0 when the form is created; nothing in this class changes it.
    ''' </summary>
    Dim slider As Integer = 0


    ''' <summary>
    ''' An untyped ArrayList, so any object can be added and items must be cast when read back.
    ''' </summary>
    Dim CtlArray As New ArrayList
    '--------screen area declaration-------------'

    Dim intX As Integer
    Dim intY As Integer
    ' this will hold the percentages '
    Dim Xratio As Single
    Dim Yratio As Single

    ''' <summary>
    ''' The margins argument is passed ByRef so the native function receives a pointer to the
    ''' structure, and the Int32 result is the HRESULT, where 0 means success.
    ''' </summary>
    Public Declare Function DwmExtendFrameIntoClientArea Lib "dwmapi.dll" (ByVal hwnd As Int32, ByRef pmarinset As margins) As Int32

    ''' <summary>
    ''' The MARGINS structure that DwmExtendFrameIntoClientArea takes: widths of the frame in pixels.
    ''' </summary>
    Public Structure margins
        ''' <summary>
        ''' Field order must stay left, right, top, bottom to match the native MARGINS layout;
        ''' reordering them would make the frame extend on the wrong edges.
        ''' </summary>
        Public cxLeftWidth As Int32
        Public cxRightWidth As Int32
        Public cyTopHeight As Int32
        Public cyBottomHeight As Int32
    End Structure

    ''' <summary>
    ''' InitializeComponent must run first, because the WithEvents control fields are Nothing until
    ''' it creates them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the components
        ' throws.
        Try
            ' Components is touched only when disposing is True, since a finalizer-driven call
            ' passes False and must not reach other managed objects; it can also be Nothing when
            ' no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
