' Stand-in for DevExpress.XtraEditors, a commercial control library that no registry serves. Only
' the members that GallevelDp calls, written from those callers.
Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        NoBorder
    End Enum

End Namespace

Namespace DevExpress.XtraEditors

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Shadows Property BorderStyle As Controls.BorderStyles

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseForeColor As Boolean
    End Class

    Public Class AppearanceObject
        Public Property Font As Font
        Public Property ForeColor As Color
        Public ReadOnly Property Options As New AppearanceOptions
    End Class

    ''' <summary>A label that takes its font and colour from Appearance where Options say so.</summary>
    Public Class LabelControl
        Inherits Label

        Public ReadOnly Property Appearance As New AppearanceObject

        Public Sub New()
            AutoSize = True
        End Sub

        Protected Overrides Sub OnCreateControl()
            If Appearance.Options.UseFont Then Font = Appearance.Font
            If Appearance.Options.UseForeColor Then ForeColor = Appearance.ForeColor
            MyBase.OnCreateControl()
        End Sub
    End Class

End Namespace
