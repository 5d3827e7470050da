''' <summary>
''' Drives frmCLC's alphabet modes through a Child, which focuses each button before clicking it,
''' pumps messages while pictures load and keeps every line written to standard output. Each test
''' ticks a mode box, presses letter and action buttons, then checks the phrase box, the spoken
''' lines, the picture paths under Application.StartupPath and that each picture box holds a real
''' image.
''' </summary>
Public Class AlphabetTests
    ''' <summary>
    ''' Each row gives the mode check box, found by name in gbSelect, with the phrase and the
    ''' start-up-relative picture path that pressing A must give in that mode.
    ''' </summary>
    <Theory>
    <InlineData("chkAlphabet", "A is for ants", "\Alpha-Pics\ants.gif")>
    <InlineData("chkFruit", "A is for apple", "\Fruit\apple.jpg")>
    <InlineData("chkRealAnimals", "A is for ant", "\Real-Pics\ant10.jpg")>
    Public Sub ALetterShowsItsCardItsPictureAndItsPhrase(ByVal mode As String, ByVal phrase As String, ByVal picture As String)
        Using child As New Child
            Dim form As frmCLC = child.Form
            CType(form.gbSelect.Controls(mode), CheckBox).Checked = True
            child.Press(form.btnA)
            ' WaitFor returns once the box holds an image other than its initial one, or after ten
            ' seconds, so the checks below never see a half-finished load.
            child.WaitFor(form.pbLetter)
            child.WaitFor(form.pbAnimal)
            child.Press(form.btnSay)

            Assert.Equal(phrase, form.txtSay.Text)
            ' Spoken splits the captured output with empty lines dropped, so pressing Say must
            ' write exactly one line.
            Assert.Equal({"speak: " & phrase}, child.Spoken)
            Assert.Equal(Application.StartupPath & "\Alpha-Pics\Aa.jpg", form.pbLetter.ImageLocation)
            Assert.Equal(Application.StartupPath & picture, form.pbAnimal.ImageLocation)
            For Each box As PictureBox In {form.pbLetter, form.pbAnimal}
                Assert.NotNull(box.Image)
                ' A failed load also ends WaitFor but leaves the error image, so this check is
                ' what shows the file was found.
                Assert.NotSame(box.ErrorImage, box.Image)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub OneModeIsTickedAtATimeAndClearEmptiesThePhraseAndPictures()
        Using child As New Child
            Dim form As frmCLC = child.Form
            ' The lambda reads visibility at each call, so every check sees the panels as they are
            ' at that moment.
            Dim shown = Function() {form.gbAlphabet, form.pbLetter, form.pbAnimal, form.lblIsFor}.All(Function(c) c.Visible)
            form.chkAlphabet.Checked = True
            form.chkFruit.Checked = True
            Assert.True(shown())
            Assert.Equal("   Fruit ABC   ", form.gbAlphabet.Text)
            form.chkRealAnimals.Checked = True
            Assert.True(shown())
            Assert.Equal("   Real Animals ABC   ", form.gbAlphabet.Text)
            form.chkAlphabet.Checked = True
            Assert.True(shown())
            Assert.Equal("   A is For...   ", form.gbAlphabet.Text)
            ' Ticking one mode unticks the other two, so after returning to chkAlphabet neither
            ' remains ticked.
            Assert.False(form.chkFruit.Checked Or form.chkRealAnimals.Checked)

            child.Press(form.btnB)
            child.WaitFor(form.pbLetter)
            child.WaitFor(form.pbAnimal)
            child.Press(form.btnClearSay)
            Assert.Equal("", form.txtSay.Text)
            Assert.Null(form.pbLetter.Image)
            Assert.Null(form.pbAnimal.Image)
            child.Press(form.btnSay)
            ' Say after Clear still speaks, giving one line of just the prefix.
            Assert.Equal({"speak: "}, child.Spoken)

            form.chkAlphabet.Checked = False
            Assert.False({form.gbAlphabet, form.pbLetter, form.pbAnimal, form.lblIsFor}.Any(Function(c) c.Visible))
        End Using
    End Sub
End Class
