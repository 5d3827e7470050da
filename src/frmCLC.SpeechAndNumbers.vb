' Runs the form's speech buttons and a one-digit addition and subtraction drill. Digit buttons
' fill txtNum1 first and then txtNum2. The second digit at once stores the result in ansPlus or
' ansMinus by triggering btnPlus or btnMinus, chosen by lblSign. The two check boxes keep one sign
' selected and mirror it in lblSign. Enter checks the typed answer against the stored result for
' the checked sign, fills strSay with the spoken equation, and speaks it through the shared
' speaker. InitializeSpeaker is called before every use of speaker.
Option Explicit On
Imports System.Speech.Synthesis

Partial Public Class frmCLC
    Inherits System.Windows.Forms.Form

#Region "Speech"


    Private Sub btnSay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSay.Click
        ' speaker is prepared here because this button can be pressed before any answer has been
        ' spoken.
        InitializeSpeaker()
        ' SpeakAsync returns at once, so the form stays responsive while speaking. strSay holds
        ' the last correctly answered equation, or nothing after btnClearSay.
        speaker.SpeakAsync(strSay)
    End Sub

    Private Sub btnVeryGood_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVeryGood.Click
        InitializeSpeaker()
        ' If txtName is blank, only "Very Good " is spoken.
        speaker.SpeakAsync("Very Good " & txtName.Text)
    End Sub

    Private Sub btnClearSay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearSay.Click
        ' Clearing strSay as well as the text box means btnSay has nothing to repeat until the
        ' next correct answer.
        txtSay.Text = ""
        strSay = String.Empty
        pbAnimal.Image = Nothing
        pbLetter.Image = Nothing
    End Sub


#End Region

#Region "Numbers"
    ''' <summary>
    ''' One handler serves all ten digit buttons. It finds the pressed one by checking which button
    ''' is Focused, not by reading sender. Each branch follows the same rule. If txtNum1 already
    ''' holds one character, the digit becomes the second number and the answer is computed.
    ''' Otherwise it replaces the first number. For example, 7 then 3 under "-" gives 7 &gt;= 3, so
    ''' ansMinus becomes 4. Pressing 3 then 7 under "-" shows the message and clears both numbers.
    ''' </summary>
    Private Sub btn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn1.Click, btn0.Click, btn9.Click, btn8.Click, btn7.Click, btn6.Click, btn5.Click, btn4.Click, btn3.Click, btn2.Click
        ' Since txtNum1 keeps its single digit, a further digit replaces txtNum2 and recomputes
        ' the answer rather than starting a new problem.
        If btn1.Focused = True Then
            If txtNum1.Text.Length = 1 Then
                txtNum2.Text = "1"
                If lblSign.Text = "+" Then
                    btnPlus.PerformClick()
                ElseIf CInt(txtNum1.Text) >= CInt(txtNum2.Text) Then
                    btnMinus.PerformClick()
                Else
                    MessageBox.Show("First number must be" & vbNewLine & "larger than the second number.")
                    ' Clearing here also zeroes both stored answers, so the refused problem cannot
                    ' be answered.
                    btnClear.PerformClick()
                End If

            Else
                txtNum1.Text = "1"
            End If
        ElseIf btn2.Focused = True Then
            If txtNum1.Text.Length = 1 Then
                txtNum2.Text = "2"
                If lblSign.Text = "+" Then
                    btnPlus.PerformClick()
                ElseIf CInt(txtNum1.Text) >= CInt(txtNum2.Text) Then
                    btnMinus.PerformClick()
                Else
                    MessageBox.Show("First number must be" & vbNewLine & "larger than the second number.")
                    btnClear.PerformClick()
                End If
            Else
                txtNum1.Text = "2"
            End If
        ElseIf btn3.Focused = True Then
            If txtNum1.Text.Length = 1 Then
                txtNum2.Text = "3"
                If lblSign.Text = "+" Then
                    btnPlus.PerformClick()
                ElseIf CInt(txtNum1.Text) >= CInt(txtNum2.Text) Then
                    btnMinus.PerformClick()
                Else
                    MessageBox.Show("First number must be" & vbNewLine & "larger than the second number.")
                    btnClear.PerformClick()
                End If
            Else
                txtNum1.Text = "3"
            End If
        ElseIf btn4.Focused = True Then
            If txtNum1.Text.Length = 1 Then
                txtNum2.Text = "4"
                If lblSign.Text = "+" Then
                    btnPlus.PerformClick()
                ElseIf CInt(txtNum1.Text) >= CInt(txtNum2.Text) Then
                    btnMinus.PerformClick()
                Else
                    MessageBox.Show("First number must be" & vbNewLine & "larger than the second number.")
                    btnClear.PerformClick()
                End If
            Else
                txtNum1.Text = "4"
            End If
        ElseIf btn5.Focused = True Then
            If txtNum1.Text.Length = 1 Then
                txtNum2.Text = "5"
                If lblSign.Text = "+" Then
                    btnPlus.PerformClick()
                ElseIf CInt(txtNum1.Text) >= CInt(txtNum2.Text) Then
                    btnMinus.PerformClick()
                Else
                    MessageBox.Show("First number must be" & vbNewLine & "larger than the second number.")
                    btnClear.PerformClick()
                End If
            Else
                txtNum1.Text = "5"
            End If
        ElseIf btn6.Focused = True Then
            If txtNum1.Text.Length = 1 Then
                txtNum2.Text = "6"
                If lblSign.Text = "+" Then
                    btnPlus.PerformClick()
                ElseIf CInt(txtNum1.Text) >= CInt(txtNum2.Text) Then
                    btnMinus.PerformClick()
                Else
                    MessageBox.Show("First number must be" & vbNewLine & "larger than the second number.")
                    btnClear.PerformClick()
                End If
            Else
                txtNum1.Text = "6"
            End If
        ElseIf btn7.Focused = True Then
            If txtNum1.Text.Length = 1 Then
                txtNum2.Text = "7"
                If lblSign.Text = "+" Then
                    btnPlus.PerformClick()
                ElseIf CInt(txtNum1.Text) >= CInt(txtNum2.Text) Then
                    btnMinus.PerformClick()
                Else
                    MessageBox.Show("First number must be" & vbNewLine & "larger than the second number.")
                    btnClear.PerformClick()
                End If
            Else
                txtNum1.Text = "7"
            End If
        ElseIf btn8.Focused = True Then
            If txtNum1.Text.Length = 1 Then
                txtNum2.Text = "8"
                If lblSign.Text = "+" Then
                    btnPlus.PerformClick()
                ElseIf CInt(txtNum1.Text) >= CInt(txtNum2.Text) Then
                    btnMinus.PerformClick()
                Else
                    MessageBox.Show("First number must be" & vbNewLine & "larger than the second number.")
                    btnClear.PerformClick()
                End If
            Else
                txtNum1.Text = "8"
            End If
        ElseIf btn9.Focused = True Then
            If txtNum1.Text.Length = 1 Then
                txtNum2.Text = "9"
                If lblSign.Text = "+" Then
                    btnPlus.PerformClick()
                ElseIf CInt(txtNum1.Text) >= CInt(txtNum2.Text) Then
                    btnMinus.PerformClick()
                Else
                    MessageBox.Show("First number must be" & vbNewLine & "larger than the second number.")
                    btnClear.PerformClick()
                End If
            Else
                txtNum1.Text = "9"
            End If
        ElseIf btn0.Focused = True Then
            If txtNum1.Text.Length = 1 Then
                txtNum2.Text = "0"
                If lblSign.Text = "+" Then
                    btnPlus.PerformClick()
                ElseIf CInt(txtNum1.Text) >= CInt(txtNum2.Text) Then
                    btnMinus.PerformClick()
                Else
                    MessageBox.Show("First number must be" & vbNewLine & "larger than the second number.")
                    btnClear.PerformClick()
                End If
            Else
                txtNum1.Text = "0"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Together with chkMinus_CheckedChanged, this keeps exactly one box checked. Setting the other
    ''' box fires its handler once. That handler writes the same sign and sets this box to the value
    ''' it already has, which raises no further event, so the two handlers do not loop.
    ''' </summary>
    Private Sub chkPlus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPlus.CheckedChanged
        If chkPlus.Checked = True Then
            lblSign.Text = "+"
            chkMinus.Checked = False
        Else
            ' Unchecking plus switches to minus rather than leaving neither sign selected.
            lblSign.Text = "-"
            chkMinus.Checked = True
        End If
    End Sub

    Private Sub chkMinus_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMinus.CheckedChanged
        If chkMinus.Checked = True Then
            lblSign.Text = "-"
            chkPlus.Checked = False
        Else
            ' Unchecking minus falls back to plus in the same way.
            lblSign.Text = "+"
            chkPlus.Checked = True
        End If
    End Sub

    Private Sub btnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClear.Click
        ' An empty txtNum1 has length 0, so the next digit starts a new first number.
        txtNum1.Text = ""
        txtNum2.Text = ""
        txtAnswer.Text = ""
        ' Zeroing both answers drops the previous problem. Enter asks to try again until a second
        ' digit is entered again.
        ansPlus = 0
        ansMinus = 0
    End Sub

    Private Sub btnPlus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPlus.Click
        ' Val reads empty text as 0. The sum is only stored and never shown, so the child must
        ' work it out.
        ansPlus = Val(txtNum1.Text) + Val(txtNum2.Text)
    End Sub

    Private Sub btnMinus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMinus.Click
        ' With the digit handler's check, the stored difference is never negative.
        ansMinus = Val(txtNum1.Text) - Val(txtNum2.Text)
    End Sub

    ''' <summary>
    ''' ansPlus and ansMinus are set only when the second digit is pressed, under the sign showing
    ''' then. Changing the sign afterward compares against whatever that operation last stored. An
    ''' empty or non-numeric answer, or one given before the second digit, is met with Try Again.
    ''' </summary>
    Private Sub btnEnter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnter.Click
        If chkPlus.Checked = True Then
            ' AndAlso stops at the first false test, so CInt is only reached when the answer text
            ' is numeric. For example, with 7 and 3 under plus, ansPlus is 10, and typing 10
            ' speaks "7 plus 3 equals 10".
            If txtNum2.Text <> "" AndAlso IsNumeric(txtAnswer.Text) AndAlso CInt(txtAnswer.Text) = ansPlus Then
                ' strSay is kept after speaking so btnSay can repeat the same sentence later.
                strSay = CInt(txtNum1.Text) & " plus " & CInt(txtNum2.Text) & " equals " & CInt(txtAnswer.Text)
                InitializeSpeaker()
                speaker.SpeakAsync(strSay)
                MessageBox.Show("Correct :) " & txtName.Text)
            Else
                MessageBox.Show("Try Again :( " & txtName.Text)
            End If

        Else
            ' Because ansMinus was computed under whichever sign showed at the second digit,
            ' switching to minus afterwards may compare against an older or zero value.
            If txtNum2.Text <> "" AndAlso IsNumeric(txtAnswer.Text) AndAlso CInt(txtAnswer.Text) = ansMinus Then
                ' This builds the same sentence as the plus branch with "minus", e.g. 7, 3 and 4
                ' give "7 minus 3 equals 4".
                strSay = CInt(txtNum1.Text) & " minus " & CInt(txtNum2.Text) & " equals " & CInt(txtAnswer.Text)
                InitializeSpeaker()
                speaker.SpeakAsync(strSay)
                MessageBox.Show("Correct :) " & txtName.Text)
            Else
                MessageBox.Show("Try Again :( " & txtName.Text)
            End If
        End If
    End Sub
#End Region
End Class
