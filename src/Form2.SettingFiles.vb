' Loads, saves and restores a fixed set of 25 byte-sized tuning values held in the form's text
' boxes, and keeps several of those boxes in step with sliders. recall_Click reads a built-in
' resource string picked by ComboBox2, Open_setting_Click reads the first line of a chosen text
' file, and Save_Click writes the boxes back out as one line; all three use the same field order,
' index 0 to 24. Text colour marks edit state: the loaders call FoneBlack to paint the boxes
' black, the TextChanged and slider handlers paint a box red when it changes, and color_check
' reports whether all of them are still black. The TextChanged handlers also flag bad input
' through ErrorProvider1, alarm labels and the shared Pro_value button.
Imports System.IO

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    Private Sub recall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' When factory_flg is True the confirmation dialog is skipped. Otherwise message 5 is
        ' shown, and the recall stops unless the user answers yes.
        If factory_flg = True Then
        Else
            msgbox_num = 5
            Form_CH_Msg_01.MSBox_Title.Text = MSBox_05_tile
            Form_CH_Msg_01.MSBox.Text = MSBox_05_con
            Form_CH_Msg_01.ShowDialog()
            If Form_CH_Msg_01.msg_yes_no = False Then Exit Sub
        End If
        Try
            Dim indextmp As Short
            Dim tmp As String

            ' _default is assigned before the index test, so any ComboBox2 index other than 0 or
            ' 1, such as -1 when nothing is selected, still recalls _default.
            tmp = My.Resources._default

            If ComboBox2.SelectedIndex = 0 Then
                tmp = My.Resources._default
            ElseIf ComboBox2.SelectedIndex = 1 Then
                tmp = My.Resources.default_2
            End If

            indextmp = 0

            ' InStrRev gives the 1-based position of the last vbCr, and Left keeps the text up to
            ' and including it, which drops whatever follows the last carriage return. If there is
            ' no vbCr, the position is 0 and Left returns an empty string.
            indextmp = InStrRev(tmp, vbCr)
            ' Splitting on commas alone leaves the line-break characters attached to the
            ' neighbouring fields.
            tmp = Microsoft.VisualBasic.Left(tmp, indextmp)
            '----分割字串-----
            recall_dataSep = tmp.Split(",".ToCharArray)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' These conversions sit outside the Try, so a missing field or a value outside 0 to 255
        ' raises from this handler rather than reaching the MsgBox above.
        Roll_EXP_Level.Text = CByte(recall_dataSep(0)).ToString
        Ele_EXP_Level.Text = CByte(recall_dataSep(1)).ToString
        P1_t03.Text = CByte(recall_dataSep(2)).ToString
        P1_t13.Text = CByte(recall_dataSep(3)).ToString
        P1_t04.Text = CByte(recall_dataSep(4)).ToString
        Back.Text = CByte(recall_dataSep(5)).ToString
        Hiller.Text = CByte(recall_dataSep(6)).ToString
        Bell.Text = CByte(recall_dataSep(7)).ToString
        P1_t24.Text = CByte(recall_dataSep(8)).ToString

        Roll_Cmd.Text = CByte(recall_dataSep(9)).ToString
        Roll_P.Text = CByte(recall_dataSep(10)).ToString
        Roll_I.Text = CByte(recall_dataSep(11)).ToString
        Roll_D.Text = CByte(recall_dataSep(12)).ToString
        Roll_Ele_Comp.Text = CByte(recall_dataSep(13)).ToString

        Ele_Cmd.Text = CByte(recall_dataSep(14)).ToString
        Ele_P.Text = CByte(recall_dataSep(15)).ToString
        Ele_I.Text = CByte(recall_dataSep(16)).ToString
        Ele_D.Text = CByte(recall_dataSep(17)).ToString

        Yaw_Cmd.Text = CByte(recall_dataSep(18)).ToString
        Yaw_P.Text = CByte(recall_dataSep(19)).ToString
        Yaw_I.Text = CByte(recall_dataSep(20)).ToString
        Yaw_D.Text = CByte(recall_dataSep(21)).ToString
        Yaw_Comp.Text = CByte(recall_dataSep(22)).ToString
        Piro_Opt.Text = CByte(recall_dataSep(23)).ToString
        Bell_Delay.Text = CByte(recall_dataSep(24)).ToString

        ' Each Text assignment above can run a TextChanged handler that paints its box red, so
        ' painting black only after all 25 are set marks the recalled set as unedited.
        FoneBlack()

        ' The sliders take their values from the boxes just filled; Ele_EXP_Level drives slide32
        ' and P1_t24 drives slide27.
        slide_Roll_Cmd.Value = CInt(Roll_Cmd.Text)
        slide_Roll_P.Value = CInt(Roll_P.Text)
        slide_Roll_I.Value = CInt(Roll_I.Text)
        slide_Roll_D.Value = CInt(Roll_D.Text)
        slide_Roll_EXP_Level.Value = CInt(Roll_EXP_Level.Text)

        slide_Ele_Cmd.Value = CInt(Ele_Cmd.Text)
        slide_Ele_P.Value = CInt(Ele_P.Text)
        slide_Ele_I.Value = CInt(Ele_I.Text)
        slide_Ele_D.Value = CInt(Ele_D.Text)

        slide32.Value = CInt(Ele_EXP_Level.Text)

        slide_Yaw_Cmd.Value = CInt(Yaw_Cmd.Text)
        slide_Yaw_P.Value = CInt(Yaw_P.Text)
        slide_Yaw_I.Value = CInt(Yaw_I.Text)
        slide_Yaw_D.Value = CInt(Yaw_D.Text)
        slide_Yaw_Comp.Value = CInt(Yaw_Comp.Text)
        slide_Hiller.Value = CInt(Hiller.Text)
        slide_Bell.Value = CInt(Bell.Text)
        slide_Piro_Opt.Value = CInt(Piro_Opt.Text)
        slide_Bell_Delay.Value = CInt(Bell_Delay.Text)

        slide_Back.Value = CInt(Back.Text)
        slide_Roll_Ele_Comp.Value = CInt(Roll_Ele_Comp.Text)
        slide27.Value = CInt(P1_t24.Text)

        Me.connectBtn.Focus()
    End Sub

    ''' <summary>
    ''' When flg is True, data is mapped linearly from the lower..upper range onto 0..100. For
    ''' example, upper 200, lower 100 and data 150 give 100*(1-50/100) = 50. When flg is False, data
    ''' passes through unchanged. Both results are rounded into a Short and returned as a string. If
    ''' upper equals lower, the division yields a non-finite Single that cannot convert to Short.
    ''' </summary>
    Public Function data_to_percent(ByVal flg As Boolean, ByVal upper As Single, ByVal lower As Single, ByVal data As Single)
        Dim num As Short
        num = 0

        If flg = True Then
            num = 100 * (1 - ((upper - data) / (upper - lower)))
        Else
            num = data
        End If

        Return num.ToString
    End Function

    ''' <summary>
    ''' Inverse of data_to_percent. When flg is True, per 50 with upper 200 and lower 100 gives
    ''' 200-100*50/100 = 150, and per above 100 extrapolates past upper (120 gives 220). When flg is
    ''' False, per is returned as is.
    ''' </summary>
    Public Function Percent_to_data(ByVal flg As Boolean, ByVal upper As Single, ByVal lower As Single, ByVal per As UShort)
        If flg = True Then
            Dim f1 As Single
            f1 = upper - (upper - lower) * (100 - per) / 100
            Return f1
        Else
            Return per
        End If
    End Function

    ''' <summary>
    ''' Runs only after the user confirms message 4.
    ''' </summary>
    Private Sub Open_setting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open_setting.Click
        msgbox_num = 4
        Form_CH_Msg_01.MSBox_Title.Text = MSBox_04_tile
        Form_CH_Msg_01.MSBox.Text = MSBox_04_con
        Form_CH_Msg_01.ShowDialog()
        If Form_CH_Msg_01.msg_yes_no = False Then Exit Sub
        OpenFileDialog1.Reset()
        OpenFileDialog1.InitialDirectory = "C:\My_setting"
        ' When flg_from_combobox is True, no file dialog is shown and the fname already set
        ' elsewhere is used.
        If flg_from_combobox = False Then
            OpenFileDialog1.Reset()
            OpenFileDialog1.InitialDirectory = "C:\My_setting"
            OpenFileDialog1.FileName = ""
            OpenFileDialog1.Filter = "txt檔(*.txt)|*.txt"

            DialogResult = OpenFileDialog1.ShowDialog

            ' After Reset and an empty FileName, cancelling the dialog leaves fname empty, and the
            ' check below then exits.
            fname = OpenFileDialog1.FileName
        End If

        If fname = "" Then
            Exit Sub
        End If

        Dim dataSep() As String
        Dim dataSep_final(0) As String
        Try
            ' Only the first line of the file is parsed; any later lines are ignored.
            dataSep_final = File.ReadAllLines(fname)

            dataSep = dataSep_final(0).Split(",".ToCharArray)

            ' A line with fewer than 25 comma-separated fields throws here and reaches the Catch
            ' before any box changes.
            For i As UInt16 = 0 To 24
                dataSep(i) = LTrim(dataSep(i))
            Next

            ' The boxes are filled one at a time, so a conversion failure part way through leaves
            ' the earlier boxes holding the new values and skips FoneBlack.
            Roll_EXP_Level.Text = CByte(dataSep(0)).ToString
            Ele_EXP_Level.Text = CByte(dataSep(1)).ToString
            P1_t03.Text = CByte(dataSep(2)).ToString
            P1_t13.Text = CByte(dataSep(3)).ToString
            P1_t04.Text = CByte(dataSep(4)).ToString

            Back.Text = CByte(dataSep(5)).ToString
            Hiller.Text = CByte(dataSep(6)).ToString
            Bell.Text = CByte(dataSep(7)).ToString
            P1_t24.Text = CByte(dataSep(8)).ToString

            Roll_Cmd.Text = CByte(dataSep(9)).ToString
            Roll_P.Text = CByte(dataSep(10)).ToString
            Roll_I.Text = CByte(dataSep(11)).ToString
            Roll_D.Text = CByte(dataSep(12)).ToString
            Roll_Ele_Comp.Text = CByte(dataSep(13)).ToString

            Ele_Cmd.Text = CByte(dataSep(14)).ToString
            Ele_P.Text = CByte(dataSep(15)).ToString
            Ele_I.Text = CByte(dataSep(16)).ToString
            Ele_D.Text = CByte(dataSep(17)).ToString

            Yaw_Cmd.Text = CByte(dataSep(18)).ToString
            Yaw_P.Text = CByte(dataSep(19)).ToString
            Yaw_I.Text = CByte(dataSep(20)).ToString
            Yaw_D.Text = CByte(dataSep(21)).ToString
            Yaw_Comp.Text = CByte(dataSep(22)).ToString
            Piro_Opt.Text = CByte(dataSep(23)).ToString
            Bell_Delay.Text = CByte(dataSep(24)).ToString

            ' Reached only when all 25 fields converted, so the boxes turn black only for a
            ' complete load.
            FoneBlack()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        connectBtn.Focus()
    End Sub

    Private Sub Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Save.Click
        Dim dataSep(24) As String
        Dim data As String
        Dim tmp_fname As String
        Try

            ' Each box goes through CByte before the save dialog opens, so any blank, non-numeric
            ' or out-of-range (above 255) entry jumps to "Error Value" and no file is offered. The
            ' Byte is stored back as its decimal text.
            dataSep(0) = CByte(Roll_EXP_Level.Text)


            dataSep(1) = CByte(Ele_EXP_Level.Text)

            dataSep(2) = CByte(P1_t03.Text)
            dataSep(3) = CByte(P1_t13.Text)
            dataSep(4) = CByte(P1_t04.Text)

            dataSep(5) = CByte(Back.Text)
            dataSep(6) = CByte(Hiller.Text)
            dataSep(7) = CByte(Bell.Text)
            dataSep(8) = CByte(P1_t24.Text)

            dataSep(9) = CByte(Roll_Cmd.Text)
            dataSep(10) = CByte(Roll_P.Text)
            dataSep(11) = CByte(Roll_I.Text)
            dataSep(12) = CByte(Roll_D.Text)
            dataSep(13) = CByte(Roll_Ele_Comp.Text)

            dataSep(14) = CByte(Ele_Cmd.Text)
            dataSep(15) = CByte(Ele_P.Text)
            dataSep(16) = CByte(Ele_I.Text)
            dataSep(17) = CByte(Ele_D.Text)

            dataSep(18) = CByte(Yaw_Cmd.Text)
            dataSep(19) = CByte(Yaw_P.Text)
            dataSep(20) = CByte(Yaw_I.Text)
            dataSep(21) = CByte(Yaw_D.Text)
            dataSep(22) = CByte(Yaw_Comp.Text)
            dataSep(23) = CByte(Piro_Opt.Text)
            dataSep(24) = CByte(Bell_Delay.Text)

            Dim s_file As New SaveFileDialog
            s_file.Reset()
            s_file.InitialDirectory = "C:\My_setting"
            s_file.Filter = "txt檔(*.txt)|*.txt"
            s_file.RestoreDirectory = True
            ' The dialog result is not checked; a cancel leaves FileName empty, and that case is
            ' skipped below.
            s_file.ShowDialog()
            tmp_fname = s_file.FileName
            ' Builds a single line of the form "50,<tab><tab>60,<tab><tab>...,<tab><tab>7" ending
            ' in CrLf. It has the same field order Open_setting_Click reads from the first line.
            data = dataSep(0) & "," & vbTab & vbTab & dataSep(1) & "," & vbTab & vbTab & dataSep(2) & "," & vbTab & vbTab & dataSep(3) & "," & vbTab & vbTab & dataSep(4) & "," & vbTab & vbTab & dataSep(5) & "," & vbTab & vbTab & dataSep(6) & "," & vbTab & vbTab & dataSep(7) & "," & vbTab & vbTab & dataSep(8) & "," & vbTab & vbTab & dataSep(9) & "," & vbTab & vbTab & dataSep(10) & "," & vbTab & vbTab & dataSep(11) & "," & vbTab & vbTab & dataSep(12) & "," & vbTab & vbTab & dataSep(13) & "," & vbTab & vbTab & dataSep(14) & "," & vbTab & vbTab & dataSep(15) & "," & vbTab & vbTab & dataSep(16) & "," & vbTab & vbTab & dataSep(17) & "," & vbTab & vbTab & dataSep(18) & "," & vbTab & vbTab & dataSep(19) & "," & vbTab & vbTab & dataSep(20) & "," & vbTab & vbTab & dataSep(21) & "," & vbTab & vbTab & dataSep(22) & "," & vbTab & vbTab & dataSep(23) & "," & vbTab & vbTab & dataSep(24) & vbCrLf

            If s_file.FileName = "" Then
            Else
                ' WriteAllText replaces the whole file if it already exists.
                File.WriteAllText(tmp_fname, data)
            End If

        Catch ex As Exception
            MsgBox("Error Value")
        End Try
        Me.connectBtn.Focus()
    End Sub

    ''' <summary>
    ''' Marks the current values as unedited. It covers 24 boxes, every loaded box except P1_t04,
    ''' and color_check tests the same 24.
    ''' </summary>
    Public Sub FoneBlack()
        Roll_Cmd.ForeColor = Color.Black
        Roll_P.ForeColor = Color.Black
        Roll_I.ForeColor = Color.Black
        Roll_D.ForeColor = Color.Black
        Roll_EXP_Level.ForeColor = Color.Black
        Ele_Cmd.ForeColor = Color.Black
        Ele_P.ForeColor = Color.Black
        Ele_I.ForeColor = Color.Black
        Ele_D.ForeColor = Color.Black
        Ele_EXP_Level.ForeColor = Color.Black
        Yaw_Cmd.ForeColor = Color.Black
        Yaw_P.ForeColor = Color.Black
        Yaw_I.ForeColor = Color.Black
        Yaw_D.ForeColor = Color.Black
        Yaw_Comp.ForeColor = Color.Black
        Hiller.ForeColor = Color.Black
        Bell.ForeColor = Color.Black
        Piro_Opt.ForeColor = Color.Black
        Bell_Delay.ForeColor = Color.Black
        Back.ForeColor = Color.Black
        P1_t03.ForeColor = Color.Black
        P1_t13.ForeColor = Color.Black
        Roll_Ele_Comp.ForeColor = Color.Black
        P1_t24.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' The non-short-circuit And evaluates every box. The result is True only if all 24 boxes in
    ''' the FoneBlack list are black, meaning none has been edited since the last load.
    ''' </summary>
    Public Function color_check() As Boolean
        Dim flag As Boolean
        flag = True

        flag = flag And Roll_Cmd.ForeColor.Equals(Color.Black)
        flag = flag And Roll_P.ForeColor.Equals(Color.Black)
        flag = flag And Roll_I.ForeColor.Equals(Color.Black)
        flag = flag And Roll_D.ForeColor.Equals(Color.Black)
        flag = flag And Roll_EXP_Level.ForeColor.Equals(Color.Black)
        flag = flag And Ele_Cmd.ForeColor.Equals(Color.Black)
        flag = flag And Ele_P.ForeColor.Equals(Color.Black)
        flag = flag And Ele_I.ForeColor.Equals(Color.Black)
        flag = flag And Ele_D.ForeColor.Equals(Color.Black)
        flag = flag And Ele_EXP_Level.ForeColor.Equals(Color.Black)
        flag = flag And Yaw_Cmd.ForeColor.Equals(Color.Black)
        flag = flag And Yaw_P.ForeColor.Equals(Color.Black)
        flag = flag And Yaw_I.ForeColor.Equals(Color.Black)
        flag = flag And Yaw_D.ForeColor.Equals(Color.Black)
        flag = flag And Yaw_Comp.ForeColor.Equals(Color.Black)
        flag = flag And Hiller.ForeColor.Equals(Color.Black)
        flag = flag And Bell.ForeColor.Equals(Color.Black)
        flag = flag And Piro_Opt.ForeColor.Equals(Color.Black)
        flag = flag And Bell_Delay.ForeColor.Equals(Color.Black)
        flag = flag And Back.ForeColor.Equals(Color.Black)
        flag = flag And P1_t03.ForeColor.Equals(Color.Black)
        flag = flag And P1_t13.ForeColor.Equals(Color.Black)
        flag = flag And Roll_Ele_Comp.ForeColor.Equals(Color.Black)
        flag = flag And P1_t24.ForeColor.Equals(Color.Black)

        Return flag
    End Function


    ''' <summary>
    ''' Validates Roll_Cmd in two stages. IsNumeric first clears or sets the "Not a numeric value."
    ''' error. Int then truncates the text (45.7 becomes 45) and checks the 30..100 range.
    ''' Non-numeric text makes Int throw, and the empty Catch leaves the colour and slider
    ''' unchanged.
    ''' </summary>
    Private Sub P1_t09_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Roll_Cmd.TextChanged
        If Not (IsNumeric((Roll_Cmd.Text))) Then
            Me.ErrorProvider1.SetError(Roll_Cmd, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            Me.ErrorProvider1.SetError(Roll_Cmd, "")
            ' Pro_value and ErrorProvider1 are shared with the other boxes, so Pro_value ends up
            ' enabled or disabled according to whichever box changed last.
            Pro_value.Enabled = True
            alarm01.Visible = False
        End If


        Try
            Dim num As Double
            num = Int(Roll_Cmd.Text)
            If (num < 30 Or num > 100) Then
                Me.ErrorProvider1.SetError(Roll_Cmd, "Over Range.")
                Pro_value.Enabled = False
                alarm01.Visible = True
            End If
            ' Any numeric edit turns the box red, even one within range, so color_check then
            ' reports unsaved changes.
            Roll_Cmd.ForeColor = Color.Red
            ' If this changes the slider value, Slide13_ValueChanged1 writes the truncated number
            ' back into the box, so "45.7" is rewritten as "45".
            slide_Roll_Cmd.Value = CInt(Int(Roll_Cmd.Text))
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Mirrors a slider move into Roll_Cmd. That in turn runs P1_t09_TextChanged, which validates
    ''' the new text and sets the slider to the same value.
    ''' </summary>
    Private Sub Slide13_ValueChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Roll_Cmd.ValueChanged
        Roll_Cmd.ForeColor = Color.Red
        Roll_Cmd.Text = Int(slide_Roll_Cmd.Value)

    End Sub

    ''' <summary>
    ''' Same two-stage check as Roll_Cmd, with range 30..100, using alarm02 and slide_Roll_P.
    ''' </summary>
    Private Sub P1_t10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Roll_P.TextChanged
        If Not (IsNumeric((Roll_P.Text))) Then
            Me.ErrorProvider1.SetError(Roll_P, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            Me.ErrorProvider1.SetError(Roll_P, "")
            Pro_value.Enabled = True
            alarm02.Visible = False
        End If


        Try
            Dim num As Double
            num = Int(Roll_P.Text)
            If (num < 30 Or num > 100) Then
                Me.ErrorProvider1.SetError(Roll_P, "Over Range.")
                Pro_value.Enabled = False
                alarm02.Visible = True
            End If
            Roll_P.ForeColor = Color.Red
            slide_Roll_P.Value = CInt(Int(Roll_P.Text))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slider-to-text mirror for Roll_P; the resulting TextChanged revalidates the value.
    ''' </summary>
    Private Sub slide18_ValueChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Roll_P.ValueChanged
        Roll_P.ForeColor = Color.Red
        Roll_P.Text = Int(slide_Roll_P.Value)
    End Sub

    ''' <summary>
    ''' Same two-stage check as Roll_Cmd, with range 30..100, using alarm03 and slide_Roll_I.
    ''' </summary>
    Private Sub p1_t11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Roll_I.TextChanged
        If Not (IsNumeric((Roll_I.Text))) Then
            Me.ErrorProvider1.SetError(Roll_I, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            Me.ErrorProvider1.SetError(Roll_I, "")
            Pro_value.Enabled = True
            alarm03.Visible = False
        End If


        Try
            Dim num As Double
            num = Int(Roll_I.Text)
            If (num < 30 Or num > 100) Then
                Me.ErrorProvider1.SetError(Roll_I, "Over Range.")
                Pro_value.Enabled = False
                alarm03.Visible = True
            End If
            Roll_I.ForeColor = Color.Red
            slide_Roll_I.Value = CInt(Int(Roll_I.Text))
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slider-to-text mirror for Roll_I; the resulting TextChanged revalidates the value.
    ''' </summary>
    Private Sub slide19_ValueChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Roll_I.ValueChanged
        Roll_I.ForeColor = Color.Red
        Roll_I.Text = Int(slide_Roll_I.Value)
    End Sub

    ''' <summary>
    ''' Same pattern as the other Roll boxes, except that the accepted range here is 0..100 instead
    ''' of 30..100. It uses alarm04 and slide_Roll_D.
    ''' </summary>
    Private Sub p1_t12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Roll_D.TextChanged
        If Not (IsNumeric((Roll_D.Text))) Then
            Me.ErrorProvider1.SetError(Roll_D, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            Me.ErrorProvider1.SetError(Roll_D, "")
            Pro_value.Enabled = True
            alarm04.Visible = False
        End If


        Try
            Dim num As Double
            num = Int(Roll_D.Text)
            If (num < 0 Or num > 100) Then
                Me.ErrorProvider1.SetError(Roll_D, "Over Range.")
                Pro_value.Enabled = False
                alarm04.Visible = True
            End If
            Roll_D.ForeColor = Color.Red
            slide_Roll_D.Value = CInt(Int(Roll_D.Text))
        Catch ex As Exception
        End Try
    End Sub
End Class
