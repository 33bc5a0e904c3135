' Keeps pairs of numeric text boxes and sliders on the form in step, and checks each typed value
' against a fixed range. Each text box's TextChanged handler tests the text with IsNumeric and
' truncates it with Int. An out-of-range value gets an error in ErrorProvider1, disables Pro_value
' and shows a matching alarm label, and then the handler moves the paired slider. Each slider's
' ValueChanged handler writes its value back into the box as whole-number text. ErrorProvider1 and
' Pro_value are shared by every pair, so Pro_value's state comes from whichever box was checked
' last. Hiller and Bell add a second rule: both must lie in 30 to 80, and their sum, held in the
' form-level sum field, must lie between 100 and 150.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Mirrors the slider into Roll_D as whole-number text, in red to mark an edited value; no
    ''' range check runs in this handler.
    ''' </summary>
    Private Sub slide20_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Roll_D.ValueChanged
        Roll_D.ForeColor = Color.Red
        Roll_D.Text = Int(slide_Roll_D.Value)
    End Sub

    ''' <summary>
    ''' Checks the text in two passes: the IsNumeric branch sets or clears the non-numeric error,
    ''' and the Try block then applies the 0 to 5 range. For "7" the first pass clears the error,
    ''' enables Pro_value and hides alarm05. The range pass then sets "Over Range.", disables
    ''' Pro_value and shows alarm05 again. The range pass never re-enables anything, so it must stay
    ''' after the IsNumeric branch.
    ''' </summary>
    Private Sub p1_t01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Roll_EXP_Level.TextChanged
        If Not IsNumeric(Roll_EXP_Level.Text) Then
            ErrorProvider1.SetError(Roll_EXP_Level, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(Roll_EXP_Level, "")
            Pro_value.Enabled = True
            alarm05.Visible = False
        End If
        Try
            Dim num As Double
            ' Int truncates toward negative infinity. For example, "4.9" becomes 4 and "-0.5"
            ' becomes -1. Text that is not numeric throws here. The empty catch then skips the
            ' range check and the slider update.
            num = Int(Roll_EXP_Level.Text)
            ' Bounds are inclusive, and they are tested after truncation: "5" and "0" pass, and
            ' "5.9" becomes 5 and passes too.
            If num < 0 Or num > 5 Then
                ErrorProvider1.SetError(Roll_EXP_Level, "Over Range.")
                Pro_value.Enabled = False
                alarm05.Visible = True
            End If
            Roll_EXP_Level.ForeColor = Color.Red
            ' Moves the slider to the truncated value. If that changes the slider, its
            ' ValueChanged handler writes the integer back, so typed "4.9" ends as "4". Any
            ' exception from this assignment is also swallowed by the empty catch.
            slide_Roll_EXP_Level.Value = Int(Roll_EXP_Level.Text)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Assigning the text raises Roll_EXP_Level's TextChanged, which reruns both checks on the
    ''' slider's value, so the error state follows the slider too.
    ''' </summary>
    Private Sub slide31_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Roll_EXP_Level.ValueChanged
        Roll_EXP_Level.ForeColor = Color.Red
        Roll_EXP_Level.Text = Int(slide_Roll_EXP_Level.Value)
    End Sub

    ''' <summary>
    ''' Uses the same two-pass check with an inclusive range of 30 to 100, reported on alarm06. For
    ''' example, "29.5" truncates to 29 and is over range, while "100.7" truncates to 100 and is
    ''' accepted.
    ''' </summary>
    Private Sub P1_t14_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ele_Cmd.TextChanged
        If Not IsNumeric(Ele_Cmd.Text) Then
            ErrorProvider1.SetError(Ele_Cmd, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(Ele_Cmd, "")
            Pro_value.Enabled = True
            alarm06.Visible = False
        End If
        Try
            Dim num As Double
            num = Int(Ele_Cmd.Text)
            If num < 30 Or num > 100 Then
                ErrorProvider1.SetError(Ele_Cmd, "Over Range.")
                Pro_value.Enabled = False
                alarm06.Visible = True
            End If
            Ele_Cmd.ForeColor = Color.Red
            slide_Ele_Cmd.Value = Int(Ele_Cmd.Text)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slider side of the Ele_Cmd pair; it only writes text and leaves validation to the
    ''' TextChanged handler that the assignment raises.
    ''' </summary>
    Private Sub slide14_ValueChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Ele_Cmd.ValueChanged
        Ele_Cmd.ForeColor = Color.Red
        Ele_Cmd.Text = Int(slide_Ele_Cmd.Value)
    End Sub

    ''' <summary>
    ''' Accepts 30 to 100 and reports on alarm07. The alarm is hidden in the numeric branch and
    ''' shown again only by the range check.
    ''' </summary>
    Private Sub P1_t15_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ele_P.TextChanged
        If Not IsNumeric(Ele_P.Text) Then
            ErrorProvider1.SetError(Ele_P, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(Ele_P, "")
            Pro_value.Enabled = True
            alarm07.Visible = False
        End If
        Try
            Dim num As Double
            num = Int(Ele_P.Text)
            If num < 30 Or num > 100 Then
                ErrorProvider1.SetError(Ele_P, "Over Range.")
                Pro_value.Enabled = False
                alarm07.Visible = True
            End If
            Ele_P.ForeColor = Color.Red
            slide_Ele_P.Value = Int(Ele_P.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub slide21_ValueChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Ele_P.ValueChanged
        Ele_P.ForeColor = Color.Red
        Ele_P.Text = Int(slide_Ele_P.Value)
    End Sub

    ''' <summary>
    ''' Same pattern for Ele_I with a range of 30 to 100 and alarm08 as its label.
    ''' </summary>
    Private Sub P1_t16_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ele_I.TextChanged
        If Not IsNumeric(Ele_I.Text) Then
            ErrorProvider1.SetError(Ele_I, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(Ele_I, "")
            Pro_value.Enabled = True
            alarm08.Visible = False
        End If
        Try
            Dim num As Double
            num = Int(Ele_I.Text)
            If num < 30 Or num > 100 Then
                ErrorProvider1.SetError(Ele_I, "Over Range.")
                Pro_value.Enabled = False
                alarm08.Visible = True
            End If
            Ele_I.ForeColor = Color.Red
            slide_Ele_I.Value = Int(Ele_I.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub slide22_ValueChanged1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Ele_I.ValueChanged
        Ele_I.ForeColor = Color.Red
        Ele_I.Text = Int(slide_Ele_I.Value)
    End Sub

    ''' <summary>
    ''' The lower bound here is 0, so Ele_D accepts 0 to 100 on alarm09; "0.9" truncates to 0 and
    ''' passes.
    ''' </summary>
    Private Sub P1_t17_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ele_D.TextChanged
        If Not IsNumeric(Ele_D.Text) Then
            ErrorProvider1.SetError(Ele_D, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(Ele_D, "")
            Pro_value.Enabled = True
            alarm09.Visible = False
        End If
        Try
            Dim num As Double
            num = Int(Ele_D.Text)
            If num < 0 Or num > 100 Then
                ErrorProvider1.SetError(Ele_D, "Over Range.")
                Pro_value.Enabled = False
                alarm09.Visible = True
            End If
            Ele_D.ForeColor = Color.Red
            slide_Ele_D.Value = Int(Ele_D.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub slide23_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Ele_D.ValueChanged
        Ele_D.ForeColor = Color.Red
        Ele_D.Text = Int(slide_Ele_D.Value)
    End Sub

    ''' <summary>
    ''' Ele_EXP_Level's handler also gives alarm10 the same clear-then-recheck order.
    ''' </summary>
    Private Sub P1_t02_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Ele_EXP_Level.TextChanged
        If Not IsNumeric(Ele_EXP_Level.Text) Then
            ErrorProvider1.SetError(Ele_EXP_Level, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(Ele_EXP_Level, "")
            Pro_value.Enabled = True
            alarm10.Visible = False
        End If
        Try
            Dim num As Double
            num = Int(Ele_EXP_Level.Text)
            ' Ele_EXP_Level shares the 0 to 5 range with Roll_EXP_Level. Its slider is slide32.
            If num < 0 Or num > 5 Then
                ErrorProvider1.SetError(Ele_EXP_Level, "Over Range.")
                Pro_value.Enabled = False
                alarm10.Visible = True
            End If
            Ele_EXP_Level.ForeColor = Color.Red
            slide32.Value = Int(Ele_EXP_Level.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub slide32_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide32.ValueChanged
        Ele_EXP_Level.ForeColor = Color.Red
        Ele_EXP_Level.Text = Int(slide32.Value)
    End Sub

    ''' <summary>
    ''' Yaw_Cmd accepts 30 to 100 and uses alarm11; the typed value then drives slide_Yaw_Cmd.
    ''' </summary>
    Private Sub P1_t19_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Yaw_Cmd.TextChanged
        If Not IsNumeric(Yaw_Cmd.Text) Then
            ErrorProvider1.SetError(Yaw_Cmd, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(Yaw_Cmd, "")
            Pro_value.Enabled = True
            alarm11.Visible = False
        End If
        Try
            Dim num As Double
            num = Int(Yaw_Cmd.Text)
            If num < 30 Or num > 100 Then
                ErrorProvider1.SetError(Yaw_Cmd, "Over Range.")
                Pro_value.Enabled = False
                alarm11.Visible = True
            End If
            Yaw_Cmd.ForeColor = Color.Red
            slide_Yaw_Cmd.Value = Int(Yaw_Cmd.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub slide15_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Yaw_Cmd.ValueChanged
        Yaw_Cmd.ForeColor = Color.Red
        Yaw_Cmd.Text = Int(slide_Yaw_Cmd.Value)
    End Sub

    ''' <summary>
    ''' Yaw_P follows the 30 to 100 rule with alarm12.
    ''' </summary>
    Private Sub P1_t20_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Yaw_P.TextChanged
        If Not IsNumeric(Yaw_P.Text) Then
            ErrorProvider1.SetError(Yaw_P, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(Yaw_P, "")
            Pro_value.Enabled = True
            alarm12.Visible = False
        End If
        Try
            Dim num As Double
            num = Int(Yaw_P.Text)
            If num < 30 Or num > 100 Then
                ErrorProvider1.SetError(Yaw_P, "Over Range.")
                Pro_value.Enabled = False
                alarm12.Visible = True
            End If
            Yaw_P.ForeColor = Color.Red
            slide_Yaw_P.Value = Int(Yaw_P.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub slide28_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Yaw_P.ValueChanged
        Yaw_P.ForeColor = Color.Red
        Yaw_P.Text = Int(slide_Yaw_P.Value)
    End Sub

    ''' <summary>
    ''' Yaw_I follows the 30 to 100 rule with alarm13.
    ''' </summary>
    Private Sub P1_t21_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Yaw_I.TextChanged
        If Not IsNumeric(Yaw_I.Text) Then
            ErrorProvider1.SetError(Yaw_I, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(Yaw_I, "")
            Pro_value.Enabled = True
            alarm13.Visible = False
        End If
        Try
            Dim num As Double
            num = Int(Yaw_I.Text)
            If num < 30 Or num > 100 Then
                ErrorProvider1.SetError(Yaw_I, "Over Range.")
                Pro_value.Enabled = False
                alarm13.Visible = True
            End If
            Yaw_I.ForeColor = Color.Red
            slide_Yaw_I.Value = Int(Yaw_I.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub slide29_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Yaw_I.ValueChanged
        Yaw_I.ForeColor = Color.Red
        Yaw_I.Text = Int(slide_Yaw_I.Value)
    End Sub

    ''' <summary>
    ''' Yaw_D accepts 0 to 100 on alarm14, like Ele_D.
    ''' </summary>
    Private Sub P1_t22_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Yaw_D.TextChanged
        If Not IsNumeric(Yaw_D.Text) Then
            ErrorProvider1.SetError(Yaw_D, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(Yaw_D, "")
            Pro_value.Enabled = True
            alarm14.Visible = False
        End If
        Try
            Dim num As Double
            num = Int(Yaw_D.Text)
            If num < 0 Or num > 100 Then
                ErrorProvider1.SetError(Yaw_D, "Over Range.")
                Pro_value.Enabled = False
                alarm14.Visible = True
            End If
            Yaw_D.ForeColor = Color.Red
            slide_Yaw_D.Value = Int(Yaw_D.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub slide30_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Yaw_D.ValueChanged
        Yaw_D.ForeColor = Color.Red
        Yaw_D.Text = Int(slide_Yaw_D.Value)
    End Sub

    ''' <summary>
    ''' Yaw_Comp accepts 0 to 100 on alarm15.
    ''' </summary>
    Private Sub P1_t23_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Yaw_Comp.TextChanged
        If Not IsNumeric(Yaw_Comp.Text) Then
            ErrorProvider1.SetError(Yaw_Comp, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(Yaw_Comp, "")
            Pro_value.Enabled = True
            alarm15.Visible = False
        End If
        Try
            Dim num As Double
            num = Int(Yaw_Comp.Text)
            If num < 0 Or num > 100 Then
                ErrorProvider1.SetError(Yaw_Comp, "Over Range.")
                Pro_value.Enabled = False
                alarm15.Visible = True
            End If
            Yaw_Comp.ForeColor = Color.Red
            slide_Yaw_Comp.Value = Int(Yaw_Comp.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub slide26_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Yaw_Comp.ValueChanged
        Yaw_Comp.ForeColor = Color.Red
        Yaw_Comp.Text = Int(slide_Yaw_Comp.Value)
    End Sub

    ''' <summary>
    ''' Hiller first gets its own 30 to 80 check on alarm16 and then a pair check with Bell. Unlike
    ''' most boxes here, the catch exits the sub, so text that Int cannot convert never reaches the
    ''' pair check.
    ''' </summary>
    Private Sub P1_t07_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Hiller.TextChanged
        If Not IsNumeric(Hiller.Text) Then
            ErrorProvider1.SetError(Hiller, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(Hiller, "")
            Pro_value.Enabled = True
            alarm16.Visible = False
        End If
        Try
            Dim num As Double
            num = Int(Hiller.Text)
            If num < 30 Or num > 80 Then
                ErrorProvider1.SetError(Hiller, "Over Range.")
                Pro_value.Enabled = False
                ' alarm16 carries two different messages, so its range text is written back here
                ' before it is shown, in case the pair check left the sum message on it.
                alarm16.Text = "超出範圍"
                alarm16.Visible = True
            End If

            Hiller.ForeColor = Color.Red
            slide_Hiller.Value = Int(Hiller.Text)
        Catch ex As Exception
            Exit Sub
        End Try

        ' The pair check runs only when both values lie in 30 to 80. Val turns non-numeric Bell
        ' text into 0, which leaves here. For example, Hiller 40 and Bell 50 pass both bounds but
        ' sum to 90, so the sum error is set on Hiller. Hiller 70 and Bell 75 give 145 and pass.
        If Val(Hiller.Text) < 30 Or Val(Hiller.Text) > 80 Then
            Exit Sub
        Else
            If Val(Bell.Text) < 30 Or Val(Bell.Text) > 80 Then
                Exit Sub
            End If
            ' sum is form-level state; each of the four Hiller and Bell handlers assigns it before
            ' reading it.
            sum = Val(Hiller.Text) + Val(Bell.Text)

            ' Both ends are accepted: sums of 100 and 150 pass, while 99 or 151 put the sum error
            ' on Hiller. This rule leaves Pro_value as it is.
            If sum > 150 Or sum < 100 Then
                ErrorProvider1.SetError(Hiller, "100< She+Bell <150")
                alarm16.Text = "100<She+Bell<150"

                alarm16.Visible = True
            ElseIf ErrorProvider1.GetError(Bell) = "100< She+Bell <150" Then
                ' A sum put right here also clears the pair error that Bell's handler left.
                ErrorProvider1.SetError(Bell, "")
                alarm17.Visible = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' The Hiller slider also runs the pair check. When the text changes, the assignment first
    ''' raises Hiller's TextChanged, which validates the text and may set or clear pair errors. The
    ''' check here then runs again on the same values. This path can set the sum error but never
    ''' clears it.
    ''' </summary>
    Private Sub slide16_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Hiller.ValueChanged
        Hiller.ForeColor = Color.Red
        Hiller.Text = Int(slide_Hiller.Value)
        If Val(Hiller.Text) < 30 Or Val(Hiller.Text) > 80 Then
            Exit Sub
        Else
            If Val(Bell.Text) < 30 Or Val(Bell.Text) > 80 Then
                Exit Sub
            End If
            sum = Val(Hiller.Text) + Val(Bell.Text)

            If sum > 150 Or sum < 100 Then
                ErrorProvider1.SetError(Hiller, "100< She+Bell <150")
                alarm16.Text = "100<She+Bell<150"
                alarm16.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors Hiller's handler with the roles swapped: range 30 to 80 on alarm17, and the sum
    ''' error is set on Bell.
    ''' </summary>
    Private Sub P1_t08_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Bell.TextChanged
        If Not IsNumeric(Bell.Text) Then
            ErrorProvider1.SetError(Bell, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(Bell, "")
            Pro_value.Enabled = True
            alarm17.Visible = False
        End If
        Try
            Dim num As Double
            num = Int(Bell.Text)
            If num < 30 Or num > 80 Then
                ErrorProvider1.SetError(Bell, "Over Range.")
                Pro_value.Enabled = False
                ' alarm17 also shares its label between the range message and the sum message, so
                ' the range text is restored before it is shown.
                alarm17.Text = "超出範圍"
                alarm17.Visible = True
            End If

            Bell.ForeColor = Color.Red
            slide_Bell.Value = Int(Bell.Text)

        Catch ex As Exception
            Exit Sub
        End Try
        ' An empty Hiller is filled from its slider so the pair can be checked; otherwise Val
        ' would give 0 and the check would exit. The assignment raises Hiller's TextChanged, which
        ' runs its own validation and pair check before this handler goes on.
        If Hiller.Text = "" Then
            Hiller.Text = slide_Hiller.Value.ToString
        End If

        If Val(Hiller.Text) < 30 Or Val(Hiller.Text) > 80 Then
            Exit Sub
        Else
            If Val(Bell.Text) < 30 Or Val(Bell.Text) > 80 Then
                Exit Sub
            End If
            sum = Val(Hiller.Text) + Val(Bell.Text)

            If sum > 150 Or sum < 100 Then
                ErrorProvider1.SetError(Bell, "100< She+Bell <150")
                alarm17.Text = "100<She+Bell<150"
                alarm17.Visible = True
            ElseIf ErrorProvider1.GetError(Hiller) = "100< She+Bell <150" Then
                ErrorProvider1.SetError(Hiller, "")
                alarm16.Visible = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Bell's slider counterpart runs the same pair check and sets the sum error on Bell; clearing
    ''' is left to the TextChanged handlers.
    ''' </summary>
    Private Sub slide17_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Bell.ValueChanged
        Bell.ForeColor = Color.Red
        Bell.Text = Int(slide_Bell.Value)
        If Val(Hiller.Text) < 30 Or Val(Hiller.Text) > 80 Then
            Exit Sub
        Else
            If Val(Bell.Text) < 30 Or Val(Bell.Text) > 80 Then
                Exit Sub
            End If
            sum = Val(Hiller.Text) + Val(Bell.Text)

            If sum > 150 Or sum < 100 Then
                ErrorProvider1.SetError(Bell, "100< She+Bell <150")
                alarm17.Text = "100<She+Bell<150"
                alarm17.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' P1_t24 accepts 0 to 100 on alarm18, and its slider is slide27.
    ''' </summary>
    Private Sub P1_t24_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles P1_t24.TextChanged
        If Not IsNumeric(P1_t24.Text) Then
            ErrorProvider1.SetError(P1_t24, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(P1_t24, "")
            Pro_value.Enabled = True
            alarm18.Visible = False
        End If
        Try
            Dim num As Double
            num = Int(P1_t24.Text)
            If num < 0 Or num > 100 Then
                ErrorProvider1.SetError(P1_t24, "Over Range.")
                Pro_value.Enabled = False
                alarm18.Visible = True
            End If
            P1_t24.ForeColor = Color.Red
            slide27.Value = Int(P1_t24.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub slide27_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide27.ValueChanged
        P1_t24.ForeColor = Color.Red
        P1_t24.Text = Int(slide27.Value)
    End Sub

    ''' <summary>
    ''' Back has a lower bound of 10, so it accepts 10 to 100 on alarm19; "9.99" truncates to 9 and
    ''' is over range.
    ''' </summary>
    Private Sub P1_t05_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Back.TextChanged
        If Not IsNumeric(Back.Text) Then
            ErrorProvider1.SetError(Back, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(Back, "")
            Pro_value.Enabled = True
            alarm19.Visible = False
        End If
        Try
            Dim num As Double
            num = Int(Back.Text)

            If num < 10 Or num > 100 Then
                ErrorProvider1.SetError(Back, "Over Range.")
                Pro_value.Enabled = False
                alarm19.Visible = True
            End If
            Back.ForeColor = Color.Red
            slide_Back.Value = Int(Back.Text)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub slide34_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Back.ValueChanged
        Back.ForeColor = Color.Red
        Back.Text = Int(slide_Back.Value)
    End Sub

    ''' <summary>
    ''' Roll_Ele_Comp accepts 20 to 100 and reports on alarm20.
    ''' </summary>
    Private Sub P1_t06_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Roll_Ele_Comp.TextChanged
        If Not IsNumeric(Roll_Ele_Comp.Text) Then
            ErrorProvider1.SetError(Roll_Ele_Comp, "Not a numeric value.")
            Pro_value.Enabled = False
        Else
            ErrorProvider1.SetError(Roll_Ele_Comp, "")
            Pro_value.Enabled = True
            alarm20.Visible = False
        End If
        Try
            Dim num As Double
            num = Int(Roll_Ele_Comp.Text)
            If num < 20 Or num > 100 Then
                ErrorProvider1.SetError(Roll_Ele_Comp, "Over Range.")
                Pro_value.Enabled = False
                alarm20.Visible = True
            End If
            Roll_Ele_Comp.ForeColor = Color.Red
            slide_Roll_Ele_Comp.Value = Int(Roll_Ele_Comp.Text)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Slider side of Roll_Ele_Comp; the text it writes is checked again against 20 to 100 by the
    ''' TextChanged handler.
    ''' </summary>
    Private Sub slide25_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles slide_Roll_Ele_Comp.ValueChanged
        Roll_Ele_Comp.ForeColor = Color.Red
        Roll_Ele_Comp.Text = Int(slide_Roll_Ele_Comp.Value)
    End Sub
End Class
