' Stand-in for the vendor's tab control, written from the project's own calls: a WinForms TabControl
' whose Tabs(i).Text is the caption of tab i.
Namespace Infragistics.Win.UltraWinTabControl

    Public Class UltraTabControl
        Inherits TabControl

        Public ReadOnly Property Tabs() As TabPageCollection
            Get
                Return TabPages
            End Get
        End Property
    End Class

    ''' <summary>One tab's page.</summary>
    Public Class UltraTabPageControl
        Inherits TabPage
    End Class

    ''' <summary>The page of controls shown on every tab.</summary>
    Public Class UltraTabSharedControlsPage
        Inherits Panel
    End Class

End Namespace
