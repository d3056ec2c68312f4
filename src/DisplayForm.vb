' A Windows Forms window that shows pairs of DotNetBar labels, one for a name and one for a
' number, keyed by matching two-digit suffixes, and has two timers and fields for screen size, an
' Esc exit flag and a rotation position. Disposing frees the designer's component container first,
' then the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class DisplayForm
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base form dispose even if freeing the components throws.
        Try
            ' Components are freed only on an explicit Dispose, and only if the designer created a
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lblName14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNum14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblName04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNum04 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblName12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNum12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblName02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNum02 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblName13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNum13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblName03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNum03 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblName11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblName01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents lblNum11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer

    Public Public_Main As Object
    Friend Config As DisplaySettings
    ''' <summary>
    ''' Width and height stay 0 until other code assigns them.
    ''' </summary>
    Dim screenWidth As Integer = 0
    Dim screenheight As Integer = 0
    Friend escExit As Boolean = False

    Private frmjiwonDPset As frmGallevelDPset
    Dim rotationNum As Integer
    Dim rotRow As Integer
    Dim maxRotRow As Integer
    Dim currentIndex As Integer = 0

    ''' <summary>
    ''' The WithEvents controls stay Nothing until InitializeComponent runs, so it must come first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
