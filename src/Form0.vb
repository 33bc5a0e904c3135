''' <summary>
''' Lets the user pick a language from a combo box, stores it as a numeric code in lang_select
''' (T.Chinese 1 through Thai 9), then opens Form2 and closes this form.
''' </summary>
Public Class Form0
    ''' <summary>
    ''' Public so other code can read it; it stays 0 until a listed item is picked.
    ''' </summary>
    Public lang_select As Byte   ' this byte give the language selection flag
    Private Sub Form0_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Placeholder text shown before any choice; the Else branch below restores it.
        ComboBox1.Text = "(Language).."
    End Sub

    ''' <summary>
    ''' Matches SelectedItem against fixed display strings, so picking "German" sets 3; each match
    ''' sets the code before showing Form2 and closing.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedItem = "T.Chinese" Then
            lang_select = 1
            Form2.Show() : Me.Close()
        ElseIf ComboBox1.SelectedItem = "English" Then
            lang_select = 2
            Form2.Show() : Me.Close()
        ElseIf ComboBox1.SelectedItem = "German" Then
            lang_select = 3
            Form2.Show() : Me.Close()
        ElseIf ComboBox1.SelectedItem = "S.Chinese" Then
            lang_select = 4
            Form2.Show() : Me.Close()
        ElseIf ComboBox1.SelectedItem = "Japanese" Then
            lang_select = 5
            Form2.Show() : Me.Close()
        ElseIf ComboBox1.SelectedItem = "French" Then
            lang_select = 6
            Form2.Show() : Me.Close()
        ElseIf ComboBox1.SelectedItem = "Polish" Then
            lang_select = 7
            Form2.Show() : Me.Close()
        ElseIf ComboBox1.SelectedItem = "Korean" Then
            lang_select = 8
            Form2.Show() : Me.Close()
        ElseIf ComboBox1.SelectedItem = "Thai" Then
            lang_select = 9
            Form2.Show() : Me.Close()
        Else
            ' An item outside the nine strings leaves lang_select unchanged and keeps this form
            ' open.
            ComboBox1.Text = "(Language).."
        End If
    End Sub

End Class
