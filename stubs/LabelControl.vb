' Stand-in for DevExpress.XtraEditors.LabelControl, which no package registry here serves:
' a Windows Forms label whose Appearance.Font sets the font that it draws with.
Namespace DevExpress.XtraEditors

    Public Class LabelControl
        Inherits System.Windows.Forms.Label

        Private ReadOnly labelAppearance As New LabelAppearance(Me)

        Public ReadOnly Property Appearance() As LabelAppearance
            Get
                Return labelAppearance
            End Get
        End Property
    End Class

    Public Class LabelAppearance
        Private ReadOnly owner As LabelControl

        Public Sub New(ByVal owner As LabelControl)
            Me.owner = owner
        End Sub

        Public Property Font() As System.Drawing.Font
            Get
                Return owner.Font
            End Get
            Set(ByVal value As System.Drawing.Font)
                owner.Font = value
            End Set
        End Property
    End Class

End Namespace
