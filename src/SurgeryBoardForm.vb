' Declares part of a Windows Forms form: LabelX fields in groups of four per numbered row (05
' through 10), two timers, and fields for display settings, screen size and rotation counters. The
' constructor runs the designer's InitializeComponent so the controls exist before use. Dispose
' releases the designer component container before the base form disposes itself.
Imports System.Windows.Forms
Imports DevComponents.DotNetBar
Imports System.Threading
Imports System.Drawing.Imaging
Imports System.Diagnostics
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SurgeryBoardForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each numbered row has the same four labels (progress, sex/age, Pname, JinName), so a change
    ''' to one row's layout must be repeated for the others.
    ''' </summary>
    Friend WithEvents lblProgress05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSexAge05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPname05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinName05 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblProgress06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSexAge06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPname06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinName06 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinName07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPname07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSexAge07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblProgress07 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinName08 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPname08 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSexAge08 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblProgress08 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinName09 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSexAge09 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblProgress09 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPname09 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblJinName10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblSexAge10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblProgress10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblPname10 As DevComponents.DotNetBar.LabelX
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these timers' Tick events.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

    Public Public_Main As Object
    Friend Config As DisplaySettings
    ''' <summary>
    ''' Both sizes start at zero until a real screen size is assigned.
    ''' </summary>
    Private screenWidth As Integer = 0
    Private screenheight As Integer = 0
    Friend escExit As Boolean = False
    Private frmjiwonDPset As frmGallevelDPset
    ''' <summary>
    ''' rotationNum, rotRow and maxRotRow are left at the Integer default of zero.
    ''' </summary>
    Private rotationNum As Integer
    Private rotRow As Integer
    Private maxRotRow As Integer
    ''' <summary>
    ''' Starts at zero, the first position.
    ''' </summary>
    Private currentIndex As Integer = 0
    Private Const DISPLAY_ROW_COUNT As Integer = 10 ' 화면에 출력할 행 수 고정

    ''' <summary>
    ''' InitializeComponent must run first, or the WithEvents fields stay Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes sure the base Dispose still runs if components.Dispose throws.
        Try
            ' Skipped when disposing is False or no component container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
