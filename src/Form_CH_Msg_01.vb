Public Class Form_CH_Msg_01
    ''' <summary>
    ''' True when the user answered yes; no, or closing the window, leaves it False.
    ''' </summary>
    Public msg_yes_no As Boolean

    Private Sub Form_CH_Msg_01_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        msg_yes_no = (DialogResult = DialogResult.Yes)
    End Sub

End Class
