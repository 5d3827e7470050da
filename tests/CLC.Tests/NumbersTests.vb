''' <summary>
''' Exercises numbers mode: two digit presses make the problem, an answer typed into txtAnswer is
''' judged by Enter, and each message box text is caught by Child for checking at the end. A correct
''' answer speaks the whole sum once; a wrong or missing problem only shows Try Again, with the
''' child's name appended when one was typed.
''' </summary>
Public Class NumbersTests
    <Fact>
    Public Sub AnAdditionIsMarkedAndTheRightAnswerSpoken()
        Using child As New Child
            Dim form As frmCLC = child.Form
            form.txtName.Text = "Sam"
            form.chkNumbers.Checked = True
            child.Press(form.btn3)
            child.Press(form.btn4)

            form.txtAnswer.Text = "8"
            child.Press(form.btnEnter)
            form.txtAnswer.Text = "7"
            child.Press(form.btnEnter)

            ' 8 is wrong for 3 plus 4 and 7 is right; both messages end with the name, but only
            ' the right answer is spoken.
            Assert.Equal({"Try Again :( Sam", "Correct :) Sam"}, child.Messages)
            Assert.Equal({"speak: 3 plus 4 equals 7"}, child.Spoken)
        End Using
    End Sub

    <Fact>
    Public Sub EnterWithNoProblemOrNoNumberAsksToTryAgain()
        Using child As New Child
            Dim form As frmCLC = child.Form
            form.chkNumbers.Checked = True
            ' Operator presses give no digits, so this Enter has no problem to judge.
            child.Press(form.btnPlus)
            child.Press(form.btnMinus)
            form.txtAnswer.Text = "0"
            child.Press(form.btnEnter)
            child.Press(form.btn3)
            child.Press(form.btn4)
            ' A non-numeric answer to 3 plus 4 is refused like a wrong one and nothing is spoken.
            form.txtAnswer.Text = "seven"
            child.Press(form.btnEnter)

            Assert.Equal({"Try Again :( ", "Try Again :( "}, child.Messages)
            Assert.Empty(child.Spoken)
        End Using
    End Sub

    <Fact>
    Public Sub ASubtractionNeedsTheLargerNumberFirst()
        Using child As New Child
            Dim form As frmCLC = child.Form
            form.chkNumbers.Checked = True
            form.chkMinus.Checked = True
            child.Press(form.btn5)
            child.Press(form.btn3)
            form.txtAnswer.Text = "2"
            child.Press(form.btnEnter)
            child.Press(form.btnClear)

            child.Press(form.btn3)
            ' With minus ticked, 3 then 5 is refused with the size message, and both number boxes
            ' are left empty.
            child.Press(form.btn5)

            Assert.Equal({"Correct :) ", "First number must be" & vbNewLine & "larger than the second number."}, child.Messages)
            Assert.Equal({"speak: 5 minus 3 equals 2"}, child.Spoken)
            Assert.Equal("", form.txtNum1.Text & form.txtNum2.Text)
        End Using
    End Sub
End Class
