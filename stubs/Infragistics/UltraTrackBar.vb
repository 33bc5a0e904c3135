' Stand-in for the vendor's slider, written from the project's own calls: a WinForms TrackBar
' whose Appearance colours it.
Namespace Infragistics.Win

    ''' <summary>The colours of a control; setting one repaints its owner.</summary>
    Public Class Appearance
        Private ReadOnly owner As Control
        Private color1 As Color
        Private color2 As Color

        Friend Sub New(ByVal owner As Control)
            Me.owner = owner
            color1 = owner.BackColor
            color2 = owner.BackColor
        End Sub

        Public Property BackColor() As Color
            Get
                Return color1
            End Get
            Set(ByVal value As Color)
                color1 = value
                owner.BackColor = value
            End Set
        End Property

        ''' <summary>The gradient's end colour; a TrackBar paints one colour, so this is only kept.</summary>
        Public Property BackColor2() As Color
            Get
                Return color2
            End Get
            Set(ByVal value As Color)
                color2 = value
            End Set
        End Property
    End Class

End Namespace

Namespace Infragistics.Win.UltraWinEditors

    Public Class UltraTrackBar
        Inherits TrackBar

        Private ReadOnly looks As Infragistics.Win.Appearance

        Public Sub New()
            looks = New Infragistics.Win.Appearance(Me)
        End Sub

        Public ReadOnly Property Appearance() As Infragistics.Win.Appearance
            Get
                Return looks
            End Get
        End Property
    End Class

End Namespace
