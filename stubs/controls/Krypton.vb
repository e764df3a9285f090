' Stand-in for the Krypton toolkit's KryptonLabel (not served here): a Windows Forms label that
' sizes itself to its text, which Values.Text holds too.
Imports System.Windows.Forms

Namespace ComponentFactory.Krypton.Toolkit

    Public Class KryptonLabel
        Inherits Label

        Public Sub New()
            AutoSize = True
        End Sub

        Public ReadOnly Property Values As New LabelValues(Me)
    End Class

    Public Class LabelValues
        Private ReadOnly label As KryptonLabel

        Public Sub New(label As KryptonLabel)
            Me.label = label
        End Sub

        Public Property Text As String
            Get
                Return label.Text
            End Get
            Set(value As String)
                label.Text = value
            End Set
        End Property
    End Class
End Namespace
