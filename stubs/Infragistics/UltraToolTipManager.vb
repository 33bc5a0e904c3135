' Stand-in for the vendor's tooltip manager, written from the project's own calls: each control's
' ToolTipText is shown by a WinForms ToolTip.
Namespace Infragistics.Win.UltraWinToolTip

    Public Class UltraToolTipManager
        Inherits Component

        Private ReadOnly tip As New ToolTip() With {.ShowAlways = True}

        Public Sub New()
        End Sub

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Function GetUltraToolTip(ByVal control As Control) As UltraToolTipInfo
            Return New UltraToolTipInfo(tip, control)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>The tooltip of one control.</summary>
    Public Class UltraToolTipInfo
        Private ReadOnly tip As ToolTip
        Private ReadOnly control As Control

        Friend Sub New(ByVal tip As ToolTip, ByVal control As Control)
            Me.tip = tip
            Me.control = control
        End Sub

        Public Property ToolTipText() As String
            Get
                Return tip.GetToolTip(control)
            End Get
            Set(ByVal value As String)
                tip.SetToolTip(control, value)
            End Set
        End Property
    End Class

End Namespace
